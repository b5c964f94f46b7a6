Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The program, started once for every test the way it starts itself: its own entry point on
''' its own UI thread (FrmSplash, the updater, FrmLoginV2). Tests act on its forms on that
''' thread through Fazer; the message boxes the program shows meanwhile are answered from
''' Respostas (Yes / OK when empty) and their texts kept in Mensagens.
''' </summary>
Public Class Programa

    Private Shared Marcador As Control
    Private Shared ReadOnly Bloqueio As New Object
    Public Shared ReadOnly Mensagens As New List(Of String)
    Public Shared ReadOnly Respostas As New Queue(Of DialogResult)
    Public Shared ErroArranque As Exception

    Public Sub New()
        SyncLock Bloqueio
            If Marcador IsNot Nothing Then Return
            ' The runner reads its own .config, not CYRELIN.exe.config: the connection limit that file
            ' gives the program (system.net/connectionManagement) is applied as the program gets it.
            Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(CYRELIN.FrmSplash).Assembly.Location)
            For Each limite As Net.Configuration.ConnectionManagementElement In CType(config.GetSection("system.net/connectionManagement"), Net.Configuration.ConnectionManagementSection).ConnectionManagement
                If limite.Address = "*" Then Net.ServicePointManager.DefaultConnectionLimit = limite.MaxConnection
            Next
            Dim pronto As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Marcador = New Control()
                                    Marcador.CreateControl()
                                    Dim h = Marcador.Handle
                                    pronto.Set()
                                    Try
                                        GetType(CYRELIN.FrmSplash).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                                    Catch ex As Exception
                                        ErroArranque = ex
                                    End Try
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            pronto.WaitOne()
            ' The splash fills its bar (about 300 ticks), runs the updater and opens the login.
            Esperar(Function() Aberto(Of CYRELIN.FrmLoginV2)() IsNot Nothing, 180)
        End SyncLock
    End Sub

    ''' <summary>Runs the action on the program's UI thread, answering the message boxes and
    ''' handing any other modal form it opens to Dialogo (which returns True once it dealt with it).</summary>
    Public Shared Sub Fazer(Acao As Action, Optional Dialogo As Func(Of Form, Boolean) = Nothing, Optional Segundos As Integer = 60)
        Dim erro As Exception = Nothing
        Dim r = Marcador.BeginInvoke(Sub()
                                         Try
                                             Acao()
                                         Catch ex As Exception
                                             erro = ex
                                         End Try
                                     End Sub)
        Dim tratados As New HashSet(Of Form)
        Dim limite = Date.Now.AddSeconds(Segundos)
        Do Until r.IsCompleted
            If Date.Now > limite Then Throw New TimeoutException("A ação não terminou em " & Segundos & " s")
            Thread.Sleep(100)
            Ler(Function()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If Not f.Visible OrElse tratados.Contains(f) Then Continue For
                                    Dim texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                    If texto IsNot Nothing Then
                                        Dim botoes = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                                        SyncLock Mensagens
                                            Mensagens.Add(CStr(texto.GetValue(f)))
                                        End SyncLock
                                        Dim resposta = If(Respostas.Count > 0, Respostas.Dequeue(),
                                                          If(botoes = MessageBoxButtons.YesNo OrElse botoes = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
                                        tratados.Add(f)
                                        f.DialogResult = resposta
                                    ElseIf f.Modal AndAlso Dialogo IsNot Nothing AndAlso Dialogo(f) Then
                                        tratados.Add(f)
                                    End If
                                Next
                                Return True
                            End Function)
        Loop
        Marcador.EndInvoke(r)
        If erro IsNot Nothing Then Throw New Exception("Erro no programa: " & erro.Message, erro)
    End Sub

    ''' <summary>Clicks a control or a shape the way the pointer does: its OnClick (on the UI thread).</summary>
    Public Shared Sub Clicar(Alvo As Object)
        Dim metodo = Alvo.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If metodo IsNot Nothing Then
            metodo.Invoke(Alvo, New Object() {EventArgs.Empty})
        Else
            ' A shape raises Click from its container; its handlers are on the event's field.
            Dim tipo = Alvo.GetType()
            Dim campo As FieldInfo = Nothing
            Do While campo Is Nothing AndAlso tipo IsNot Nothing
                campo = tipo.GetField("ClickEvent", BindingFlags.NonPublic Or BindingFlags.Instance)
                tipo = tipo.BaseType
            Loop
            Dim manipulador = CType(campo.GetValue(Alvo), [Delegate])
            If manipulador IsNot Nothing Then manipulador.DynamicInvoke(Alvo, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Types Texto at the end of the box as the keyboard does: one WM_CHAR per character.</summary>
    Public Shared Sub Escrever(Caixa As TextBox, Texto As String)
        Dim WndProc = GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        Fazer(Sub()
                  Caixa.Focus()
                  Caixa.Select(Caixa.TextLength, 0)
                  For Each c In Texto
                      WndProc.Invoke(Caixa, New Object() {Message.Create(Caixa.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
                  Next
              End Sub)
    End Sub

    ''' <summary>Reads a value on the program's UI thread.</summary>
    Public Shared Function Ler(Of T)(Funcao As Func(Of T)) As T
        ' The UI thread may be held (a modal loop the program waits in): give up rather than hang.
        ' An error is handed back here, so that it fails the test and not the program's UI thread.
        Dim erro As Exception = Nothing
        Dim r = Marcador.BeginInvoke(New Func(Of T)(Function()
                                                        Try
                                                            Return Funcao()
                                                        Catch ex As Exception
                                                            erro = ex
                                                            Return Nothing
                                                        End Try
                                                    End Function))
        If Not r.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("O programa não respondeu em 120 s")
        Dim valor = CType(Marcador.EndInvoke(r), T)
        If erro IsNot Nothing Then Throw New Exception(erro.Message, erro)
        Return valor
    End Function

    ''' <summary>The open form of type T: a top-level one, or one embedded in a panel of another.</summary>
    Public Shared Function Aberto(Of T As Form)() As T
        Return Ler(Function()
                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                           Dim achado = Procurar(Of T)(f)
                           If achado IsNot Nothing Then Return achado
                       Next
                       Return Nothing
                   End Function)
    End Function

    Private Shared Function Procurar(Of T As Form)(c As Control) As T
        If TypeOf c Is T AndAlso Not c.IsDisposed AndAlso c.Visible Then Return CType(c, T)
        For Each filho As Control In c.Controls
            Dim achado = Procurar(Of T)(filho)
            If achado IsNot Nothing Then Return achado
        Next
        Return Nothing
    End Function

    Public Shared Function Esperar(Condicao As Func(Of Boolean), Segundos As Integer) As Boolean
        Dim limite = Date.Now.AddSeconds(Segundos)
        Do Until Condicao()
            If Date.Now > limite Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    ''' <summary>Logs in through FrmLoginV2 as the given operator, once; returns the main window.</summary>
    Public Shared Function Entrar(Optional Utilizador As String = "ADMIN", Optional Password As String = "admin") As CYRELIN.FrmPrincipalV2
        Dim principal = Aberto(Of CYRELIN.FrmPrincipalV2)()
        If principal IsNot Nothing Then Return principal
        Dim login = Aberto(Of CYRELIN.FrmLoginV2)()
        Fazer(Sub()
                  login.TxtUtilizador.Text = Utilizador
                  login.TxtPassword.Text = Password
                  login.BtnLogin.PerformClick()
              End Sub)
        Esperar(Function() Aberto(Of CYRELIN.FrmPrincipalV2)() IsNot Nothing, 30)
        Return Aberto(Of CYRELIN.FrmPrincipalV2)()
    End Function

    ''' <summary>The last message box text shown since Limpar.</summary>
    Public Shared Function UltimaMensagem() As String
        SyncLock Mensagens
            Return If(Mensagens.Count > 0, Mensagens(Mensagens.Count - 1), "")
        End SyncLock
    End Function

    Public Shared Sub Limpar()
        SyncLock Mensagens
            Mensagens.Clear()
        End SyncLock
        Respostas.Clear()
    End Sub

    ''' <summary>Runs a query on the program's database, through the program's own connection string.</summary>
    Public Shared Function Consultar(Sql As String, ParamArray Valores() As Object) As DataTable
        Dim tabela As New DataTable
        Using con As New SqlConnection(CYRELIN.ClsLigacaoSql.StrQueryLig)
            Using cmd As New SqlCommand(Sql, con)
                For i = 0 To Valores.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, Valores(i))
                Next
                con.Open()
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(tabela)
                End Using
            End Using
        End Using
        Return tabela
    End Function

    Public Shared Function Executar(Sql As String, ParamArray Valores() As Object) As Integer
        Using con As New SqlConnection(CYRELIN.ClsLigacaoSql.StrQueryLig)
            Using cmd As New SqlCommand(Sql, con)
                For i = 0 To Valores.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, Valores(i))
                Next
                con.Open()
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function
End Class

<CollectionDefinition("Programa")>
Public Class ProgramaColecao
    Implements ICollectionFixture(Of Programa)
End Class
