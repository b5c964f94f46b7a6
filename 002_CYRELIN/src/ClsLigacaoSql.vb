Imports System.Data.SqlClient

''' <summary>
''' The connection string every screen opens, and the test of it that the splash and the login make.
''' </summary>
Public Class ClsLigacaoSql

    ''' <summary>
    ''' Set once a connection to the program's database (MdlGeral.BaseDados) has opened. Until then
    ''' StrQueryLig checks whether the database exists yet.
    ''' </summary>
    Private Shared BaseDadosExiste As Boolean = False

    ''' <summary>
    ''' With no IP (My.Settings.IPLigacao) the local SQLEXPRESS instance with Windows sign-in, as
    ''' ClsBackup.ReporFabrica builds it; with an IP, that server and PortaLigacao with the CYRELIN
    ''' login. "Network Library=DBMSSOCN" is left out: Mono's SqlClient refuses that keyword, and TCP
    ''' is the only transport it has anyway.
    ''' </summary>
    Private Shared Function Ligacao(ByVal BaseDados As String) As String
        Dim ip As String = My.Settings.IPLigacao
        If ip <> "" Then
            Return "Data Source=" & ip & "," & My.Settings.PortaLigacao & ";Initial Catalog=" & BaseDados &
                ";Pooling=False;User ID=" & My.Settings.UserLigacao & ";Password=" & My.Settings.PwdLigacao & ";Connect Timeout=5"
        End If
        Return "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" &
            BaseDados & ";Connect Timeout=5"
    End Function

    ''' <summary>
    ''' Built again on every read, so an IP typed on the login screen takes effect at once. It opens
    ''' the database CYRELIN. On the first start that database does not exist yet and a login to it
    ''' fails (4060), so until it exists the string opens master instead, where
    ''' ClsCriarBD.Criar_Base_de_Dados creates it; the next read after that names CYRELIN again.
    ''' </summary>
    Public Shared ReadOnly Property StrQueryLig As String
        Get
            If Not BaseDadosExiste Then
                Try
                    Using Con As New SqlConnection(Ligacao(MdlGeral.BaseDados))
                        Con.Open()
                    End Using
                    BaseDadosExiste = True
                Catch ex As SqlException When ex.Number = 4060
                    Return Ligacao("master")
                Catch ex As Exception
                End Try
            End If
            Return Ligacao(MdlGeral.BaseDados)
        End Get
    End Property

    ''' <summary>
    ''' True when a connection with StrQueryLig opens (the server answers; on the first start the
    ''' database may still be to create). No message is shown: the callers show their own screen
    ''' (the login asks for an IP) when this is False. The database is looked for again, so a
    ''' changed IP or a dropped database is seen.
    ''' </summary>
    Public Shared Function TestarLigacao() As Boolean
        BaseDadosExiste = False
        Try
            Using Con As New SqlConnection(StrQueryLig)
                Con.Open()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
