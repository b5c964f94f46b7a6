Imports System.Data.SqlClient

''' <summary>
''' The connection string every screen opens, and the test of it that the splash and the login make.
''' </summary>
Public Class ClsLigacaoSql

    ''' <summary>
    ''' Built again on every read, so an IP typed on the login screen (My.Settings.IPLigacao) takes
    ''' effect at once. With no IP the local SQLEXPRESS instance is used with Windows sign-in, as
    ''' ClsBackup.ReporFabrica does; with an IP, that server and PortaLigacao with the CYRELIN login.
    ''' "Network Library=DBMSSOCN" is left out: Mono's SqlClient refuses that keyword, and TCP is
    ''' the only transport it has anyway.
    ''' </summary>
    Public Shared ReadOnly Property StrQueryLig As String
        Get
            Dim ip As String = My.Settings.IPLigacao
            If ip <> "" Then
                Return "Data Source=" & ip & "," & My.Settings.PortaLigacao & ";Initial Catalog=" & MdlGeral.BaseDados &
                    ";Pooling=False;User ID=" & My.Settings.UserLigacao & ";Password=" & My.Settings.PwdLigacao & ";Connect Timeout=5"
            End If
            Return "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" &
                MdlGeral.BaseDados & ";Connect Timeout=5"
        End Get
    End Property

    ''' <summary>
    ''' True when a connection with StrQueryLig opens. No message is shown: the callers show their
    ''' own screen (the login asks for an IP) when this is False.
    ''' </summary>
    Public Shared Function TestarLigacao() As Boolean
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
