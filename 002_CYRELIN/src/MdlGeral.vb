Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' The program's shared helpers: the current company, look-ups and counts on the tables that
''' ClsCriarTabelas creates, the fixes of NULL values, and the HTTP send to the terminal servers.
''' Every count and look-up is for the current company (NEmpresa) unless it takes a company.
''' </summary>
Public Module MdlGeral

    ''' <summary>
    ''' The database every connection opens (ClsLigacaoSql and the literal strings of the older
    ''' screens).
    ''' </summary>
    Public BaseDados As String = "CYRELIN"

    ''' <summary>
    ''' The columns of PERFIS that hold a permission, the only names GetPermissoes puts in its SQL.
    ''' </summary>
    Private ReadOnly ColunasPerfis As String() = {"Ativo", "SelectAll", "CriarEditarPerfis", "CriarEditarUtilizadores",
        "AlterarPrecos", "AlterarArtigos", "AlterarTaxas", "AlterarUnidades", "AlterarFamilias", "EnviarDados",
        "ReceberDados", "ImportarDocumentos", "ImportarTabelas", "AlterarBaseDados", "VerPrecosCusto", "Admin", "AdmInicial"}

#Region "Acesso à base de dados"
    ''' <summary>
    ''' Runs Sql with the parameters given as name/value pairs and returns the rows read. A failure
    ''' is shown to the user and gives no rows.
    ''' </summary>
    Private Function Linhas(ByVal Sql As String, ByVal ParamArray Parametros() As Object) As List(Of Object())
        Dim Resultado As New List(Of Object())
        Try
            Using Con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Using Cmd As New SqlCommand(Sql, Con)
                    For i As Integer = 0 To Parametros.Length - 2 Step 2
                        Cmd.Parameters.AddWithValue(CStr(Parametros(i)), If(Parametros(i + 1), DBNull.Value))
                    Next
                    Con.Open()
                    Using Dr As SqlDataReader = Cmd.ExecuteReader()
                        While Dr.Read()
                            Dim Valores(Dr.FieldCount - 1) As Object
                            Dr.GetValues(Valores)
                            For c As Integer = 0 To Valores.Length - 1
                                If IsDBNull(Valores(c)) Then Valores(c) = Nothing
                            Next
                            Resultado.Add(Valores)
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ClsIdioma.Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Resultado.Clear()
        End Try
        Return Resultado
    End Function

    ''' <summary>
    ''' The first column of the first row, or Nothing when there is no row or it is NULL.
    ''' </summary>
    Private Function Valor(ByVal Sql As String, ByVal ParamArray Parametros() As Object) As Object
        Dim Resultado = Linhas(Sql, Parametros)
        If Resultado.Count = 0 Then Return Nothing
        Return Resultado(0)(0)
    End Function

    ''' <summary>
    ''' A COUNT(*) query as a number; 0 when it fails.
    ''' </summary>
    Private Function Contar(ByVal Sql As String, ByVal ParamArray Parametros() As Object) As Integer
        Dim Resultado = Valor(Sql, Parametros)
        If Resultado Is Nothing Then Return 0
        Return CInt(Resultado)
    End Function

    ''' <summary>
    ''' Runs a statement that returns no rows. A failure is shown to the user.
    ''' </summary>
    Private Sub Executar(ByVal Sql As String, ByVal ParamArray Parametros() As Object)
        Try
            Using Con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Using Cmd As New SqlCommand(Sql, Con)
                    For i As Integer = 0 To Parametros.Length - 2 Step 2
                        Cmd.Parameters.AddWithValue(CStr(Parametros(i)), If(Parametros(i + 1), DBNull.Value))
                    Next
                    Con.Open()
                    Cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ClsIdioma.Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End Try
    End Sub

    ''' <summary>
    ''' The highest whole number among the values of Coluna in Tabela for the current company, 0 when
    ''' there is none. Codes are text columns, so the maximum is taken here and not with SQL MAX,
    ''' which would compare them as text ("9" after "10") and would stop at a code with letters.
    ''' </summary>
    Private Function MaiorNumero(ByVal Tabela As String, ByVal Coluna As String) As Integer
        Dim Maior As Integer = 0
        For Each Linha In Linhas("SELECT " & Coluna & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
            Dim Numero As Integer
            If Linha(0) IsNot Nothing AndAlso Integer.TryParse(Linha(0).ToString.Trim, Numero) AndAlso Numero > Maior Then Maior = Numero
        Next
        Return Maior
    End Function
#End Region

#Region "Empresa atual"
    ''' <summary>
    ''' The code of the current company: the one marked EMPRESAATUAL = 1, as the company combo of
    ''' the main window sets it. "" when none is marked.
    ''' </summary>
    Public Function NEmpresa() As String
        Dim Codigo = Valor("SELECT TOP 1 CODEMPRESA FROM EMPRESAS WITH (NOLOCK) WHERE EMPRESAATUAL = 1 ORDER BY CODEMPRESA")
        If Codigo Is Nothing Then Return ""
        Return CStr(Codigo)
    End Function

    ''' <summary>
    ''' The name of the current company.
    ''' </summary>
    Public Function Get_Nome1() As String
        Return CStr(If(Valor("SELECT NOMEEMPRESA FROM EMPRESAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()), ""))
    End Function

    ''' <summary>
    ''' How many companies EMPRESAS holds.
    ''' </summary>
    Public Function TotalEmpresas() As Integer
        Return Contar("SELECT COUNT(*) FROM EMPRESAS WITH (NOLOCK)")
    End Function

    ''' <summary>
    ''' Loads the companies (called before each screen of the main window opens): when none is
    ''' marked current, the first by code becomes current; the main window's company combo gets
    ''' the companies' names in code order with the current one chosen; and the current company's
    ''' decimal places are read again. The combo is changed only where it differs from the table,
    ''' so its SelectedIndexChanged (the company switch) runs only when the table changed.
    ''' </summary>
    Public Sub CEmpresas()
        If TotalEmpresas() = 0 Then Exit Sub

        If Contar("SELECT COUNT(*) FROM EMPRESAS WITH (NOLOCK) WHERE EMPRESAATUAL = 1") = 0 Then
            Executar("UPDATE EMPRESAS SET EMPRESAATUAL = 1 WHERE CODEMPRESA = (SELECT MIN(CODEMPRESA) FROM EMPRESAS)")
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmPrincipalV2)) Then
            Dim Nomes As New List(Of String)
            For Each Linha In Linhas("SELECT NOMEEMPRESA FROM EMPRESAS WITH (NOLOCK) ORDER BY CODEMPRESA ASC")
                Nomes.Add(CStr(If(Linha(0), "")))
            Next
            Dim Combo As ComboBox = FrmPrincipalV2.CmbEmpresas
            ' New names are added first and stale ones removed after the current one is chosen, so
            ' the combo never passes through an empty selection.
            For Each Nome In Nomes
                If Not Combo.Items.Contains(Nome) Then Combo.Items.Add(Nome)
            Next
            Dim Atual As String = Get_Nome1()
            If Combo.Text <> Atual AndAlso Combo.Items.Contains(Atual) Then Combo.Text = Atual
            For i As Integer = Combo.Items.Count - 1 To 0 Step -1
                If Not Nomes.Contains(CStr(Combo.Items(i))) Then Combo.Items.RemoveAt(i)
            Next
        End If

        UpdateEmprCDecimais()
    End Sub

    ''' <summary>
    ''' The decimal places of the current company (EMPRESAS.NCD, 2 when not set).
    ''' </summary>
    Public Function EmprCDecimais() As Integer
        Dim Casas As Integer
        If Integer.TryParse(CStr(If(Valor("SELECT NCD FROM EMPRESAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()), "")).Trim, Casas) Then
            Return Casas
        End If
        Return 2
    End Function

    ''' <summary>
    ''' Puts the current company's decimal places where the price boxes read them
    ''' (ClsIdioma.NumberDecimalSeparator). Called at login and when the companies are loaded.
    ''' </summary>
    Public Sub UpdateEmprCDecimais()
        ClsIdioma.NumberDecimalSeparator = CStr(EmprCDecimais())
    End Sub

    ''' <summary>
    ''' The terminals' addresses stored with a company (EMPRESAS.IPS_Terminais).
    ''' </summary>
    Public Function MGetIPTerminais(ByVal Empresa As String) As String
        Return CStr(If(Valor("SELECT IPS_TERMINAIS FROM EMPRESAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", Empresa), ""))
    End Function
#End Region

#Region "Utilizador"
    ''' <summary>
    ''' 1 when the profile of the operator Login (OPERADORES.PERFIL) has the permission column
    ''' Permissao set in PERFIS, else 0. A profile name can exist under several companies: the
    ''' current company's row is used when there is one. No operator, no profile or an unknown
    ''' permission give 0.
    ''' </summary>
    Public Function GetPermissoes(ByVal Login As String, ByVal Permissao As String) As Integer
        Dim Coluna As String = Array.Find(ColunasPerfis, Function(c) String.Equals(c, Permissao, StringComparison.OrdinalIgnoreCase))
        If Coluna Is Nothing Then Return 0

        Dim Perfil = Valor("SELECT PERFIL FROM OPERADORES WITH (NOLOCK) WHERE CODOP = @Login", "@Login", Login)
        If Perfil Is Nothing OrElse CStr(Perfil) = "" Then Return 0

        Dim Empresa As String = NEmpresa()
        Dim Permite As Object = Nothing
        Dim Encontrado As Boolean = False
        For Each Linha In Linhas("SELECT CODEMPRESA, " & Coluna & " FROM PERFIS WITH (NOLOCK) WHERE NOMEPERFIL = @Perfil", "@Perfil", Perfil)
            If Not Encontrado OrElse CStr(Linha(0)) = Empresa Then
                Permite = Linha(1)
                Encontrado = True
            End If
        Next
        If Permite IsNot Nothing AndAlso CBool(Permite) Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' The language of an operator as stored in OPERADORES.IDIOMA ("pt_PT", "es_ES", ...); "" when
    ''' the operator or the language is missing, which the callers take as Portuguese.
    ''' </summary>
    Public Function IdiomaUser(ByVal Utilizador As String) As String
        Return CStr(If(Valor("SELECT IDIOMA FROM OPERADORES WITH (NOLOCK) WHERE CODOP = @CodOp", "@CodOp", Utilizador), "")).Trim
    End Function

    ''' <summary>
    ''' True when a profile with this name exists under any company. Profiles are edited and joined
    ''' to operators by name, so a name may be used only once.
    ''' </summary>
    Public Function ReturnPerfil(ByVal Tabela As String, ByVal Valor As String) As Boolean
        Return Contar("SELECT COUNT(*) FROM " & Tabela & " WITH (NOLOCK) WHERE NOMEPERFIL = @NomePerfil", "@NomePerfil", Trim(Valor)) > 0
    End Function

    ''' <summary>
    ''' True for the initial administrator profile (ADMINICIAL = 1, the ADMIN row ClsCriarTabelas
    ''' seeds), which cannot be deleted.
    ''' </summary>
    Public Function GetAdminPerfil(ByVal Tabela As String, ByVal Valor As String) As Boolean
        Return Contar("SELECT COUNT(*) FROM " & Tabela & " WITH (NOLOCK) WHERE NOMEPERFIL = @NomePerfil AND ADMINICIAL = 1", "@NomePerfil", Valor) > 0
    End Function

    ''' <summary>
    ''' After a profile is deleted: operators that had it and whose profile name no longer exists
    ''' under any company are left with no profile (''), so they have no permission.
    ''' </summary>
    Public Sub UpdateUsersPerfil(ByVal Tabela As String, ByVal Valor As String)
        If ReturnPerfil("PERFIS", Valor) Then Exit Sub
        Executar("UPDATE " & Tabela & " SET PERFIL = '' WHERE PERFIL = @Perfil", "@Perfil", Valor)
    End Sub

    ''' <summary>
    ''' Operators from before profiles existed (PERFIL NULL) get the ADMIN profile, which they had
    ''' in effect.
    ''' </summary>
    Public Sub UpdatePerfilNull()
        Executar("UPDATE OPERADORES SET PERFIL = @Perfil WHERE PERFIL IS NULL", "@Perfil", "ADMIN")
    End Sub

    ''' <summary>
    ''' Operators with no picture (IMAGEM NULL or empty) get the login's "no photo" picture, so that the
    ''' grids showing operators' pictures (the login's users list) can draw it.
    ''' </summary>
    Public Sub UpdateNullImage()
        Try
            Using Con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Using Cmd As New SqlCommand("UPDATE OPERADORES SET IMAGEM = @Imagem WHERE IMAGEM IS NULL OR DATALENGTH(IMAGEM) = 0", Con)
                    Cmd.Parameters.Add("@Imagem", SqlDbType.Image).Value = New ImageConverter().ConvertTo(My.Resources.UserSemFotoUsers, GetType(Byte()))
                    Con.Open()
                    Cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ClsIdioma.Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End Try
    End Sub
#End Region

#Region "Verificações de código"
    ''' <summary>
    ''' True when Tabela already has a row with NUMERO = Valor for the current company.
    ''' </summary>
    Public Function ReturnNumero(ByVal Tabela As String, ByVal Valor As String) As Boolean
        Return Contar("SELECT COUNT(*) FROM " & Tabela & " WITH (NOLOCK) WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa",
                      "@Numero", Trim(Valor), "@CodEmpresa", NEmpresa()) > 0
    End Function

    ''' <summary>
    ''' True when Tabela already has a row with CODIGO = Valor for the current company.
    ''' </summary>
    Public Function ReturnCodigo(ByVal Tabela As String, ByVal Valor As String) As Boolean
        Return Contar("SELECT COUNT(*) FROM " & Tabela & " WITH (NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa",
                      "@Codigo", Trim(Valor), "@CodEmpresa", NEmpresa()) > 0
    End Function

    ' The highest numeric code in use for the current company; the callers add 1 for a new code.
    Public Function MAXArtigos() As Integer
        Return MaiorNumero("ARTIGOS", "CODIGO")
    End Function

    Public Function MAXUnidades() As Integer
        Return MaiorNumero("UNIDADES", "NUMERO")
    End Function

    Public Function MAXOperadores() As Integer
        Return MaiorNumero("UTILIZADORES", "NUMERO")
    End Function

    Public Function MAXTaxasIva() As Integer
        Return MaiorNumero("TAXAS", "NUMERO")
    End Function

    Public Function MAXFamilias() As Integer
        Return MaiorNumero("FAMILIAS", "CODFAMILIA")
    End Function

    Public Function MAXCBarras() As Integer
        Return MaiorNumero("CODIGOBARRAS", "ID")
    End Function

    Public Function MAXCaixaIP() As Integer
        Return MaiorNumero("CAIXAIP", "CASH_ID")
    End Function

    Public Function MAXClientes() As Integer
        Return MaiorNumero("CLIENTES", "CODIGO")
    End Function

    Public Function MAXFornecedores() As Integer
        Return MaiorNumero("FORNECEDORES", "CODIGO")
    End Function

    Public Function MAXIngredientes() As Integer
        Return MaiorNumero("INGREDIENTES", "NUMERO")
    End Function
#End Region

#Region "Contadores"
    ' Counts of the current company's rows. Those the screens join with + to text are returned as
    ' numeric text, which also compares with numbers under Option Strict Off.

    Private Const ArtigosAEnviar As String = "SELECT COUNT(*) FROM ARTIGOS WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTEDDET = 1 OR FLG_PRECO = 1 OR SELECTEDPR = 1) AND CODEMPRESA = @CodEmpresa"
    Private Const FamiliasAEnviar As String = "SELECT COUNT(*) FROM FAMILIAS WITH (NOLOCK) WHERE (ENVIAR = 1 OR FAMILIASELECT = 1) AND CODEMPRESA = @CodEmpresa"

    ''' <summary>Articles marked to send (any of the four flags ClsEnviarArtigos reads).</summary>
    Public Function ToTalArtEdit() As String
        Return CStr(Contar(ArtigosAEnviar, "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>All articles.</summary>
    Public Function TGlobalArtigos() As String
        Return CStr(Contar("SELECT COUNT(*) FROM ARTIGOS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>Articles the send will take (the progress total of ClsEnviarArtigos).</summary>
    Public Function ToTalArtigos() As Integer
        Return Contar(ArtigosAEnviar, "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>Articles to send, checked before the send wizard moves on.</summary>
    Public Function TArtigosSend() As String
        Return CStr(Contar(ArtigosAEnviar, "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>Families marked to send.</summary>
    Public Function ToTalFamEdit() As String
        Return CStr(Contar(FamiliasAEnviar, "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>Families to send, checked before the send wizard moves on.</summary>
    Public Function TFamiliasSend() As Integer
        Return Contar(FamiliasAEnviar, "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>All families.</summary>
    Public Function ToTalFamilias() As String
        Return CStr(ToTalFamiliasDEL())
    End Function

    ''' <summary>All families (the delete dialog opens only above 0).</summary>
    Public Function ToTalFamiliasDEL() As Integer
        Return Contar("SELECT COUNT(*) FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>Tax rates marked to send.</summary>
    Public Function ToTalTaxEdit() As String
        Return CStr(Contar("SELECT COUNT(*) FROM TAXAS WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>All tax rates.</summary>
    Public Function ToTalTaxasIvaDEL() As String
        Return CStr(ToTalIVASCMB())
    End Function

    ''' <summary>
    ''' Tax rates the send takes: marked to send and numbered 1 to 4, as ClsEnviarIvas selects them.
    ''' </summary>
    Public Function ToTalTaxasIva() As String
        Dim Total As Integer = 0
        For Each Linha In Linhas("SELECT NUMERO FROM TAXAS WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
            Dim Numero As Integer
            If Integer.TryParse(CStr(If(Linha(0), "")).Trim, Numero) AndAlso Numero > 0 AndAlso Numero < 5 Then Total += 1
        Next
        Return CStr(Total)
    End Function

    ''' <summary>Tax rates to send, checked before the send wizard moves on.</summary>
    Public Function TTaxasIvaSend() As Integer
        Return CInt(ToTalTaxasIva())
    End Function

    ''' <summary>All tax rates (the items of the articles' tax combo).</summary>
    Public Function ToTalIVASCMB() As Integer
        Return Contar("SELECT COUNT(*) FROM TAXAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>Units marked to send.</summary>
    Public Function ToTalUnidades() As String
        Return CStr(Contar("SELECT COUNT(*) FROM UNIDADES WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>All units (the items of the articles' unit combo).</summary>
    Public Function ToTalUnidadesCMB() As Integer
        Return Contar("SELECT COUNT(*) FROM UNIDADES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>All units (the delete dialog opens only above 0).</summary>
    Public Function ToTalUnidadesDEL() As Integer
        Return ToTalUnidadesCMB()
    End Function

    ''' <summary>Operators (UTILIZADORES) marked to send.</summary>
    Public Function ToTalOperadoresEdit() As String
        Return CStr(Contar("SELECT COUNT(*) FROM UTILIZADORES WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>Operators to send, checked before the send wizard moves on.</summary>
    Public Function TOperadoresSend() As String
        Return ToTalOperadoresEdit()
    End Function

    ''' <summary>All operators (UTILIZADORES).</summary>
    Public Function ToTalOperadorDEL() As String
        Return CStr(Contar("SELECT COUNT(*) FROM UTILIZADORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()))
    End Function

    ''' <summary>Stores (table IP), as text for the store cards.</summary>
    Public Function TotalIPS() As String
        Return CStr(QtdIPS())
    End Function

    ''' <summary>Stores (table IP); the FREE version allows one.</summary>
    Public Function QtdIPS() As Integer
        Return Contar("SELECT COUNT(*) FROM IP WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Function

    ''' <summary>Sections (CAIXAIP) of a company.</summary>
    Public Function QtdCaixaIP_Total(ByVal Empresa As String) As Integer
        Return Contar("SELECT COUNT(*) FROM CAIXAIP WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", Empresa)
    End Function
#End Region

#Region "Loja"
    ' The current company's store (table IP; the FREE version has one): the first by number.

    Private Function CampoLoja1(ByVal Coluna As String) As String
        Return CStr(If(Valor("SELECT TOP 1 " & Coluna & " FROM IP WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY POSTO", "@CodEmpresa", NEmpresa()), ""))
    End Function

    Public Function Get_NomeLoja1() As String
        Return CampoLoja1("NOMEPOSTO")
    End Function

    Public Function Get_LocalizacaoLoja1() As String
        Return CampoLoja1("LOCALIZACAO")
    End Function

    Public Function Get_Responsavel1() As String
        Return CampoLoja1("RESPONSAVEL")
    End Function

    Public Function Get_IPLoja1() As String
        Return CampoLoja1("IP")
    End Function

    Public Function Get_CODIGOLoja1() As String
        Return CampoLoja1("POSTO")
    End Function
#End Region

#Region "Correções de valores nulos"
    ''' <summary>
    ''' Rows whose ENVIAR is NULL get 0, so the send flags read as False.
    ''' </summary>
    Public Sub UpdateNullsEnviar(ByVal Tabela As String)
        Executar("UPDATE " & Tabela & " SET ENVIAR = 0 WHERE ENVIAR IS NULL")
    End Sub

    ''' <summary>
    ''' The four send flags of the articles (ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR) get 0 where
    ''' NULL; the send screens read them as Boolean.
    ''' </summary>
    Public Sub UpdateNullsArtigos(ByVal Tabela As String)
        For Each Coluna In {"ENVIAR", "SELECTEDDET", "FLG_PRECO", "SELECTEDPR"}
            Executar("UPDATE " & Tabela & " SET " & Coluna & " = 0 WHERE " & Coluna & " IS NULL")
        Next
    End Sub

    ''' <summary>
    ''' The families' send flags (ENVIAR, FAMILIASELECT) get 0 where NULL.
    ''' </summary>
    Public Sub UpdateNullsFAMILIASELECT(ByVal Tabela As String)
        Executar("UPDATE " & Tabela & " SET FAMILIASELECT = 0 WHERE FAMILIASELECT IS NULL")
        UpdateNullsEnviar(Tabela)
    End Sub

    ''' <summary>
    ''' The send flags of tax rates and units (ENVIAR, SELECTED) get 0 where NULL.
    ''' </summary>
    Public Sub UpdateNullsSELECT(ByVal Tabela As String)
        Executar("UPDATE " & Tabela & " SET SELECTED = 0 WHERE SELECTED IS NULL")
        UpdateNullsEnviar(Tabela)
    End Sub

    ''' <summary>
    ''' Sections (CAIXAIP) with NULL address, description or server columns get '' (and 0 for the
    ''' server types), so the sections grid and the server look-ups see text.
    ''' </summary>
    Public Sub UpdateNullsCaixaip(ByVal Tabela As String)
        For Each Coluna In {"CASH_IP", "CASH_DESC", "SERVIDOR", "SERVIDORPOS"}
            Executar("UPDATE " & Tabela & " SET " & Coluna & " = '' WHERE " & Coluna & " IS NULL")
        Next
        For Each Coluna In {"TIPOSERVIDOR", "TIPOSERVIDORPOS"}
            Executar("UPDATE " & Tabela & " SET " & Coluna & " = 0 WHERE " & Coluna & " IS NULL")
        Next
    End Sub
#End Region

#Region "Importação de artigos"
    ''' <summary>
    ''' Rewrites Coluna of every row of Tabela for the current company through Converter (which
    ''' gets the stored text, "" for NULL); only the rows whose text changes are written.
    ''' </summary>
    Private Sub ConverterColuna(ByVal Tabela As String, ByVal Coluna As String, ByVal Converter As Func(Of String, String))
        Dim Empresa As String = NEmpresa()
        Try
            Using Con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Con.Open()
                Dim Alterar As New List(Of String())
                Using Cmd As New SqlCommand("SELECT CODIGO, " & Coluna & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", Con)
                    Cmd.Parameters.AddWithValue("@CodEmpresa", Empresa)
                    Using Dr As SqlDataReader = Cmd.ExecuteReader()
                        While Dr.Read()
                            Dim Antes As String = If(IsDBNull(Dr(1)), "", CStr(Dr(1)))
                            Dim Depois As String = Converter(Antes)
                            If IsDBNull(Dr(1)) OrElse Depois <> Antes Then Alterar.Add({CStr(Dr(0)), Depois})
                        End While
                    End Using
                End Using
                For Each Par In Alterar
                    Using Cmd As New SqlCommand("UPDATE " & Tabela & " SET " & Coluna & " = @Valor WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", Con)
                        Cmd.Parameters.AddWithValue("@Valor", Par(1))
                        Cmd.Parameters.AddWithValue("@Codigo", Par(0))
                        Cmd.Parameters.AddWithValue("@CodEmpresa", Empresa)
                        Cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
        Catch ex As Exception
            MsgBox(ClsIdioma.Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End Try
    End Sub

    ''' <summary>
    ''' Decimal commas of an imported price column become points, so every price reads the same way.
    ''' </summary>
    Public Sub UpdatePrecosSeparadorP(ByVal Tabela As String, ByVal Coluna As String)
        ConverterColuna(Tabela, Coluna, Function(v) v.Replace(",", "."))
    End Sub

    ''' <summary>
    ''' Imported prices are written as numbers with the company's decimal places and the decimal mark
    ''' of the current culture, as the article screen writes them; an empty or unreadable price
    ''' becomes 0.
    ''' </summary>
    Public Sub UpdatePrecos(ByVal Tabela As String, ByVal Coluna As String)
        Dim Casas As Integer = EmprCDecimais()
        ConverterColuna(Tabela, Coluna,
            Function(v)
                Dim Preco As Decimal = 0
                Decimal.TryParse(v.Trim.Replace(",", "."), NumberStyles.Number, CultureInfo.InvariantCulture, Preco)
                Return Preco.ToString("F" & Casas, CultureInfo.CurrentCulture)
            End Function)
    End Sub

    ''' <summary>
    ''' Decimal points of a price column become commas (the stored form of prices).
    ''' </summary>
    Public Sub UpdatePrecosSeparadorV(ByVal Tabela As String, ByVal Coluna As String)
        ConverterColuna(Tabela, Coluna, Function(v) v.Replace(".", ","))
    End Sub

    ''' <summary>
    ''' An imported article price column (PRECO2 to PRECO4) is made readable before UpdatePrecos:
    ''' NULL or empty becomes 0, decimal commas become points.
    ''' </summary>
    Public Sub UpdateArtPr(ByVal Coluna As String)
        ConverterColuna("ARTIGOS", Coluna, Function(v) If(v.Trim = "", "0", v.Replace(",", ".")))
    End Sub

    ''' <summary>
    ''' Articles imported with the unit text UnidadeTexto get the number of the company's unit of
    ''' that description (UNIDADES.DESCRICAO) in NUM_UNIDADES. Nothing changes without such a unit.
    ''' </summary>
    Private Sub NumeroUnidade(ByVal UnidadeTexto As String)
        Dim Empresa As String = NEmpresa()
        Dim Numero As Object = Nothing
        For Each Linha In Linhas("SELECT NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", Empresa)
            If String.Equals(CStr(If(Linha(1), "")).Trim, UnidadeTexto, StringComparison.OrdinalIgnoreCase) Then
                Numero = Linha(0)
                Exit For
            End If
        Next
        Dim N As Integer
        If Numero Is Nothing OrElse Not Integer.TryParse(CStr(Numero).Trim, N) Then Exit Sub
        Executar("UPDATE ARTIGOS SET NUM_UNIDADES = @Numero WHERE UNIDADES = @Unidade AND CODEMPRESA = @CodEmpresa",
                 "@Numero", N, "@Unidade", UnidadeTexto, "@CodEmpresa", Empresa)
    End Sub

    ''' <summary>Articles imported in kilos ("P" in the file, stored as "Kg") get the Kg unit's number.</summary>
    Public Sub UpdateUnidadesKg()
        NumeroUnidade("Kg")
    End Sub

    ''' <summary>Articles imported by unit ("U" in the file, stored as "UN") get the UN unit's number.</summary>
    Public Sub UpdateUnidadesUn()
        NumeroUnidade("UN")
    End Sub

    ''' <summary>
    ''' The family of an imported article may come as the family's name: it is replaced by the
    ''' family's code (ARTIGOS.FAMILIA holds CODFAMILIA); NULL becomes ''.
    ''' </summary>
    Public Sub UpdateArtFam()
        Dim Codigos As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim Nomes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each Linha In Linhas("SELECT CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
            Dim Codigo As String = CStr(If(Linha(0), "")).Trim
            Codigos(Codigo) = Codigo
            Dim Nome As String = CStr(If(Linha(1), "")).Trim
            If Nome <> "" AndAlso Not Nomes.ContainsKey(Nome) Then Nomes(Nome) = Codigo
        Next
        ConverterColuna("ARTIGOS", "FAMILIA",
            Function(v)
                Dim Familia As String = v.Trim
                If Familia = "" OrElse Codigos.ContainsKey(Familia) Then Return Familia
                If Nomes.ContainsKey(Familia) Then Return Nomes(Familia)
                Return Familia
            End Function)
    End Sub

    ''' <summary>
    ''' Imported articles carry their tax as a rate in IVA: N_IVA gets the number of the company's tax
    ''' rate with that rate (TAXAS.TAXA), or with that number when IVA holds a tax number.
    ''' </summary>
    Public Sub UpdateArtIVA()
        Dim Empresa As String = NEmpresa()
        Dim Taxas = Linhas("SELECT NUMERO, TAXA FROM TAXAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", Empresa)
        For Each Artigo In Linhas("SELECT CODIGO, IVA FROM ARTIGOS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND IVA IS NOT NULL AND IVA <> ''", "@CodEmpresa", Empresa)
            Dim Taxa As Decimal
            If Not Decimal.TryParse(CStr(Artigo(1)).Replace("%", "").Trim.Replace(",", "."), NumberStyles.Number, CultureInfo.InvariantCulture, Taxa) Then Continue For
            Dim Numero As Object = Nothing
            For Each Linha In Taxas
                If Linha(1) IsNot Nothing AndAlso CDec(Linha(1)) = Taxa Then Numero = Linha(0) : Exit For
            Next
            If Numero Is Nothing Then
                For Each Linha In Taxas
                    If CStr(If(Linha(0), "")).Trim = Taxa.ToString(CultureInfo.InvariantCulture) Then Numero = Linha(0) : Exit For
                Next
            End If
            Dim N As Integer
            If Numero IsNot Nothing AndAlso Integer.TryParse(CStr(Numero).Trim, N) Then
                Executar("UPDATE ARTIGOS SET N_IVA = @NIva WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa",
                         "@NIva", N, "@Codigo", Artigo(0), "@CodEmpresa", Empresa)
            End If
        Next
    End Sub

    ''' <summary>
    ''' After an import the company's articles are marked to be sent in full (all four send flags),
    ''' and stay so until a send succeeds.
    ''' </summary>
    Public Sub UpdateArtImportarNOK()
        Executar("UPDATE ARTIGOS SET ENVIAR = 1, SELECTEDDET = 1, FLG_PRECO = 1, SELECTEDPR = 1 WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Sub

    ''' <summary>
    ''' After the import's send went through, the send flags of the company's articles are cleared.
    ''' </summary>
    Public Sub UpdateArtImportarOK()
        Executar("UPDATE ARTIGOS SET ENVIAR = 0, SELECTEDDET = 0, FLG_PRECO = 0, SELECTEDPR = 0 WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
    End Sub
#End Region

#Region "Ecrãs"
    ''' <summary>
    ''' True when a form of type FormType is open, e.g. FormIsOpen(Application.OpenForms, GetType(FrmX)).
    ''' </summary>
    Public Function FormIsOpen(ByVal FormCollection As FormCollection, ByVal FormType As Type) As Boolean
        For Each Frm As Form In FormCollection
            If Frm.GetType() Is FormType Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Lets a key through only when it is a digit or Backspace; any other key gives 0 (Keys.None),
    ''' which the callers drop.
    ''' </summary>
    Public Function SoNumeros(ByVal Keyascii As Short) As Short
        If (Keyascii >= 48 AndAlso Keyascii <= 57) OrElse Keyascii = 8 Then Return Keyascii
        Return 0
    End Function

    ''' <summary>
    ''' After a record is saved, selects its row in the grid: the row holding the code in the form's
    ''' code box (TxtCodigo, or TxtID for sections), else the current row, and scrolls to it.
    ''' </summary>
    Public Sub SelecaoGrid(ByVal DGV As DataGridView)
        If DGV.Rows.Count = 0 Then Exit Sub
        Dim Linha As DataGridViewRow = Nothing
        Dim Frm As Form = DGV.FindForm()
        If Frm IsNot Nothing Then
            Dim Caixas = Frm.Controls.Find("TxtCodigo", True)
            If Caixas.Length = 0 Then Caixas = Frm.Controls.Find("TxtID", True)
            Dim Codigo As String = If(Caixas.Length > 0, Caixas(0).Text.Trim, "")
            If Codigo <> "" Then
                ' A grid listing several companies' rows (the sections) has the record among the
                ' current company's. A CodEmpresa column its query leaves empty (families, units)
                ' lists no company.
                Dim ColEmpresa = DGV.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(c) String.Equals(c.Name, "CodEmpresa", StringComparison.OrdinalIgnoreCase))
                Dim Empresa As String = If(ColEmpresa Is Nothing, "", NEmpresa())
                For Each Row As DataGridViewRow In DGV.Rows
                    If ColEmpresa IsNot Nothing AndAlso (Row.Cells(ColEmpresa.Index).Value & "").Trim <> "" AndAlso (Row.Cells(ColEmpresa.Index).Value & "").Trim <> Empresa Then Continue For
                    For Each Celula As DataGridViewCell In Row.Cells
                        If Celula.Visible AndAlso Celula.Value IsNot Nothing AndAlso Celula.Value.ToString.Trim = Codigo Then Linha = Row
                    Next
                    If Linha IsNot Nothing Then Exit For
                Next
            End If
        End If
        If Linha Is Nothing Then Linha = If(DGV.CurrentRow, DGV.Rows(0))
        DGV.ClearSelection()
        Linha.Selected = True
        For Each Celula As DataGridViewCell In Linha.Cells
            If Celula.Visible Then DGV.CurrentCell = Celula : Exit For
        Next
        If Linha.Visible Then DGV.FirstDisplayedScrollingRowIndex = Linha.Index
    End Sub

    ''' <summary>
    ''' The look of the lists: whole-row selection, read only, rows of 30 pixels that the user
    ''' cannot resize, alternating white and light grey, no cell borders.
    ''' </summary>
    Public Sub FormatarGrid(ByVal DGV As DataGridView)
        DGV.ReadOnly = True
        DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGV.AllowUserToResizeRows = False
        DGV.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGV.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGV.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        DGV.RowsDefaultCellStyle.BackColor = Color.White
        DGV.AlternatingRowsDefaultCellStyle.BackColor = Color.WhiteSmoke
        For Each Row As DataGridViewRow In DGV.Rows
            Row.Height = 30
        Next
    End Sub

    ''' <summary>
    ''' The abbreviated name of the month of Data (a date as text in the current culture), in the
    ''' user's language (My.Settings.Linguagem), capitalised: "Mar" for March in Portuguese.
    ''' </summary>
    Public Function GetMonthName(ByVal Data As String) As String
        Dim Dia As Date
        If Not Date.TryParse(Data, Dia) Then Dia = Date.Now
        Dim Cultura As CultureInfo = CultureInfo.CurrentCulture
        Try
            If My.Settings.Linguagem <> "" Then Cultura = New CultureInfo(My.Settings.Linguagem)
        Catch ex As CultureNotFoundException
        End Try
        Dim Mes As String = Cultura.DateTimeFormat.GetAbbreviatedMonthName(Dia.Month).TrimEnd("."c)
        If Mes = "" Then Return ""
        Return Mes.Substring(0, 1).ToUpper(Cultura) & Mes.Substring(1)
    End Function

    ''' <summary>
    ''' When and at what time the current company's last backup (table BACKUPS) was made, as
    ''' "dd/MM/yyyy HH:mmh"; "" when there is none.
    ''' </summary>
    Public Function BackupData() As String
        Dim Ultima As String = ""
        Dim Quando As Date = Date.MinValue
        For Each Linha In Linhas("SELECT DATABK, HORABK FROM BACKUPS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
            Dim Dia As Date
            Dim Hora As String = CStr(If(Linha(1), "")).Trim
            If Date.TryParseExact(CStr(If(Linha(0), "")).Trim & " " & Hora.TrimEnd("h"c), "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None, Dia) AndAlso Dia >= Quando Then
                Quando = Dia
                Ultima = CStr(Linha(0)).Trim & " " & Hora
            End If
        Next
        Return Ultima
    End Function
#End Region

#Region "Servidores e terminais"
    ''' <summary>
    ''' The addresses of the current company's servers (SERVIDORES: IP for a scale server,
    ''' SERVIDORPOS when IP is empty), each followed by ";", each once: "a;b;". "" with no server.
    ''' </summary>
    Public Function IPS_Servidores() As String
        Dim Lista As New List(Of String)
        For Each Linha In Linhas("SELECT IP, SERVIDORPOS FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa())
            Dim Endereco As String = CStr(If(Linha(0), "")).Trim
            If Endereco = "" Then Endereco = CStr(If(Linha(1), "")).Trim
            If Endereco <> "" AndAlso Not Lista.Contains(Endereco) Then Lista.Add(Endereco)
        Next
        Dim Texto As String = ""
        For Each Endereco In Lista
            Texto &= Endereco & ";"
        Next
        Return Texto
    End Function

    ''' <summary>
    ''' The servers the sends go to, in the same "a;b;" form as IPS_Servidores.
    ''' </summary>
    Public Function IP() As String
        Return IPS_Servidores()
    End Function

    ''' <summary>
    ''' The servers' port: the one stored with the current company's first server, 7878 (the port
    ''' the servers screen stores) when there is none.
    ''' </summary>
    Public Function Porta_Servidores() As Integer
        Dim Porta As Integer
        If Integer.TryParse(CStr(If(Valor("SELECT TOP 1 PORTA FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", "@CodEmpresa", NEmpresa()), "")).Trim, Porta) Then
            Return Porta
        End If
        Return 7878
    End Function

    ''' <summary>
    ''' Servers of a type (0 scale, 1 POS) registered from the section IdDepLoja.
    ''' </summary>
    Private Function ServidoresTipo(ByVal IdDepLoja As String, ByVal Tipo As Integer) As Integer
        Return Contar("SELECT COUNT(*) FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND ID = @ID AND TIPOSERVIDOR = @Tipo",
                      "@CodEmpresa", NEmpresa(), "@ID", If(IdDepLoja, ""), "@Tipo", Tipo)
    End Function

    Public Function ToTalServidoresBAL(ByVal IDDepLoja As String) As Integer
        Return ServidoresTipo(IDDepLoja, 0)
    End Function

    Public Function ToTalServidoresPOS(ByVal IDDepLoja As String) As Integer
        Return ServidoresTipo(IDDepLoja, 1)
    End Function

    ''' <summary>
    ''' True in the FREE version when the current section already has its one scale server and its
    ''' one POS server.
    ''' </summary>
    Public Function ToTalServidoresMAXFREE() As Boolean
        Return My.Settings.VrsFREE AndAlso ToTalServidoresBAL(My.Settings.IDDepLoja) > 0 AndAlso ToTalServidoresPOS(My.Settings.IDDepLoja) > 0
    End Function

    ''' <summary>
    ''' How many of the current company's servers are called Nome.
    ''' </summary>
    Public Function GETNAMESERVERS(ByVal Nome As String) As Integer
        Return Contar("SELECT COUNT(*) FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NOME = @Nome", "@CodEmpresa", NEmpresa(), "@Nome", Nome)
    End Function

    ''' <summary>
    ''' The stored row of the server called Nome at address Ip of type Tipo (NOME, TIPOSERVIDOR).
    ''' </summary>
    Private Function Servidor(ByVal Nome As String, ByVal Ip As String, ByVal Tipo As String) As Object()
        Dim Resultado = Linhas("SELECT NOME, TIPOSERVIDOR FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NOME = @Nome AND (IP = @Ip OR SERVIDORPOS = @Ip) AND TIPOSERVIDOR = @Tipo",
                               "@CodEmpresa", NEmpresa(), "@Nome", Nome, "@Ip", Trim(Ip), "@Tipo", Val(Tipo))
        If Resultado.Count = 0 Then Return Nothing
        Return Resultado(0)
    End Function

    ''' <summary>
    ''' The stored name of that server, "" when there is none.
    ''' </summary>
    Public Function Get_NomeServer(ByVal Nome As String, ByVal Ip As String, ByVal Tipo As String) As String
        Dim Linha = Servidor(Nome, Ip, Tipo)
        If Linha Is Nothing Then Return ""
        Return CStr(If(Linha(0), ""))
    End Function

    ''' <summary>
    ''' The stored type of that server, "0" (scale) or "1" (POS); "" when there is none.
    ''' </summary>
    Public Function Get_STipo(ByVal Nome As String, ByVal Ip As String, ByVal Tipo As String) As String
        Dim Linha = Servidor(Nome, Ip, Tipo)
        If Linha Is Nothing OrElse Linha(1) Is Nothing Then Return ""
        Return If(CBool(Linha(1)), "1", "0")
    End Function

    ''' <summary>
    ''' Gives the server called Nome at address Ip the type Tipo (both type columns).
    ''' </summary>
    Public Sub UpdateServidores(ByVal Nome As String, ByVal Ip As String, ByVal Tipo As String)
        Executar("UPDATE SERVIDORES SET TIPOSERVIDOR = @Tipo, TIPOSERVIDORPOS = @Tipo WHERE CODEMPRESA = @CodEmpresa AND NOME = @Nome AND (IP = @Ip OR SERVIDORPOS = @Ip)",
                 "@Tipo", Val(Tipo), "@CodEmpresa", NEmpresa(), "@Nome", Nome, "@Ip", Trim(Ip))
    End Sub

    ''' <summary>
    ''' Once a server (code IpPorta = IP and port) of type Tipo is kept, its row is made whole for
    ''' that type: TIPOSERVIDORPOS follows TIPOSERVIDOR, and the type's address column (IP for a
    ''' scale, SERVIDORPOS for a POS) holds the address, which an edit writes to IP only.
    ''' </summary>
    Public Sub UpdateTServidor(ByVal IpPorta As String, ByVal Tipo As Object)
        If CInt(Val(Tipo)) = 0 Then
            Executar("UPDATE SERVIDORES SET TIPOSERVIDORPOS = 0 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo AND TIPOSERVIDOR = 0",
                     "@CodEmpresa", NEmpresa(), "@Codigo", IpPorta)
            Executar("UPDATE SERVIDORES SET IP = SERVIDORPOS WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo AND TIPOSERVIDOR = 0 AND (IP IS NULL OR IP = '')",
                     "@CodEmpresa", NEmpresa(), "@Codigo", IpPorta)
        Else
            Executar("UPDATE SERVIDORES SET TIPOSERVIDORPOS = 1 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo AND TIPOSERVIDOR = 1",
                     "@CodEmpresa", NEmpresa(), "@Codigo", IpPorta)
            Executar("UPDATE SERVIDORES SET SERVIDORPOS = IP WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo AND TIPOSERVIDOR = 1 AND IP IS NOT NULL AND IP <> ''",
                     "@CodEmpresa", NEmpresa(), "@Codigo", IpPorta)
        End If
    End Sub

    ''' <summary>
    ''' How many terminals (BM5CAIXAIP) the server IpPorta of type Tipo has for the current company.
    ''' </summary>
    Public Function TotTerminais(ByVal IpPorta As String, ByVal Tipo As Integer) As Integer
        Return Contar("SELECT COUNT(*) FROM BM5CAIXAIP WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND SERVIDOR = @Servidor AND TIPOSERVIDOR = @Tipo",
                      "@CodEmpresa", NEmpresa(), "@Servidor", IpPorta, "@Tipo", Tipo)
    End Function

    ''' <summary>
    ''' A family's list of terminals for one slot (Coluna, POSTOSSEND1 to POSTOSSEND10), "" when unset.
    ''' </summary>
    Public Function GetPostosSEND(ByVal CodFamilia As Object, ByVal Coluna As String) As String
        Dim Slot As Integer
        If Not (Coluna.StartsWith("POSTOSSEND", StringComparison.OrdinalIgnoreCase) AndAlso Integer.TryParse(Coluna.Substring(10), Slot) AndAlso Slot >= 1 AndAlso Slot <= 10) Then Return ""
        Return CStr(If(Valor("SELECT POSTOSSEND" & Slot & " FROM FAMILIAS WITH (NOLOCK) WHERE CODFAMILIA = @CodFamilia AND CODEMPRESA = @CodEmpresa",
                             "@CodFamilia", If(CodFamilia, "").ToString, "@CodEmpresa", NEmpresa()), ""))
    End Function

    ''' <summary>
    ''' The blacklist (Base64) of a family on a terminal (FAMILIAPOSTO), else the family's own
    ''' (FAMILIAS), else an empty one of 128 zero bytes, as the families screen writes it.
    ''' </summary>
    Public Function GetBLKFamiliaPosto(ByVal CodPosto As String, ByVal CodFamilia As String) As String
        Dim Empresa As String = NEmpresa()
        Dim Lista As String = CStr(If(Valor("SELECT BLACKLIST FROM FAMILIAPOSTO WITH (NOLOCK) WHERE CODPOSTO = @CodPosto AND CODFAMILIA = @CodFamilia AND CODEMPRESA = @CodEmpresa",
                                            "@CodPosto", CodPosto, "@CodFamilia", CodFamilia, "@CodEmpresa", Empresa), ""))
        If Lista.Trim = "" Then
            Lista = CStr(If(Valor("SELECT BLACKLIST FROM FAMILIAS WITH (NOLOCK) WHERE CODFAMILIA = @CodFamilia AND CODEMPRESA = @CodEmpresa",
                                  "@CodFamilia", CodFamilia, "@CodEmpresa", Empresa), ""))
        End If
        If Lista.Trim = "" Then Lista = Convert.ToBase64String(New Byte(127) {})
        Return Lista.Trim
    End Function

    ''' <summary>
    ''' The rate of the current company's tax number NIva (TAXAS.TAXA) with a decimal point, as the
    ''' articles' JSON carries it; "0" when there is no such tax.
    ''' </summary>
    Public Function Get_Taxa(ByVal NIva As String) As String
        Dim Taxa = Valor("SELECT TOP 1 TAXA FROM TAXAS WITH (NOLOCK) WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa", "@Numero", Trim(NIva), "@CodEmpresa", NEmpresa())
        If Taxa Is Nothing Then Return "0"
        Return CDec(Taxa).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' POSTs one batch to a terminal server: Body is the batch's JSON objects joined by commas, sent
    ''' as a JSON array in UTF-8. Returns the HTTP status code as text ("200") when the server took
    ''' it, "-100" when the server could not be reached (refused, unreachable, timed out) and "-200"
    ''' when it answered with an error status. Status gets the reply's status text ("OK"), Erros
    ''' counts failures, Chegada the milliseconds taken, Chegada2 the bytes of the reply, Token the
    ''' error text and CloseConnection the reply itself. The response is always closed: Mono keeps
    ''' at most two open per server.
    ''' </summary>
    Public Function SendBlock(ByVal Url As String, ByVal Body As String, ByRef Erros As Integer, ByRef Chegada As Long, ByRef Status As String,
                              ByRef Chegada2 As Long, ByRef Token As String, ByRef CloseConnection As String) As String
        Dim Relogio As Stopwatch = Stopwatch.StartNew()
        Token = ""
        Try
            Dim Pedido As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
            Pedido.Method = "POST"
            Pedido.ContentType = "application/json; charset=utf-8"
            Pedido.Timeout = 10000
            Pedido.KeepAlive = False
            Pedido.ServicePoint.Expect100Continue = False
            Dim Dados As Byte() = Encoding.UTF8.GetBytes("[" & Body & "]")
            Pedido.ContentLength = Dados.Length
            Using Envio As Stream = Pedido.GetRequestStream()
                Envio.Write(Dados, 0, Dados.Length)
            End Using
            Using Resposta As HttpWebResponse = CType(Pedido.GetResponse(), HttpWebResponse)
                Using Leitor As New StreamReader(Resposta.GetResponseStream(), Encoding.UTF8)
                    CloseConnection = Leitor.ReadToEnd()
                End Using
                Chegada2 = Encoding.UTF8.GetByteCount(CloseConnection)
                Status = Resposta.StatusDescription
                Chegada = Relogio.ElapsedMilliseconds
                Return CStr(CInt(Resposta.StatusCode))
            End Using
        Catch ex As WebException
            Erros += 1
            Chegada = Relogio.ElapsedMilliseconds
            Token = ex.Message
            If ex.Response IsNot Nothing Then
                Using Resposta As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                    Status = Resposta.StatusDescription
                End Using
                Return "-200"
            End If
            Status = ex.Status.ToString()
            Return "-100"
        Catch ex As Exception
            Erros += 1
            Chegada = Relogio.ElapsedMilliseconds
            Token = ex.Message
            Status = ex.Message
            Return "-100"
        End Try
    End Function
#End Region

End Module
