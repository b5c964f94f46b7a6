Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Checks, at start-up, that the SQL Server instance the program connects to is installed.
''' </summary>
Public Class ClsVerificarSQLInstalado

    ''' <summary>
    ''' With no IP set (the local (local)\SQLEXPRESS connection), asks the SQL Browser of this
    ''' machine (UDP 1434) for the instance SQLEXPRESS, as SqlClient does before it connects. No
    ''' answer within a second means the instance is not installed, and the user is told. With an IP
    ''' set the server is another machine's, and nothing is checked here.
    ''' </summary>
    Public Shared Sub Verifica_Instancias()
        If My.Settings.IPLigacao <> "" Then Exit Sub

        Dim Instalado As Boolean = False
        Try
            Using Udp As New UdpClient()
                Udp.Client.ReceiveTimeout = 1000
                ' CLNT_UCAST_INST: 4, then the instance name ended by a zero byte.
                Dim Pedido As Byte() = Encoding.ASCII.GetBytes(ChrW(4) & "SQLEXPRESS" & ChrW(0))
                Udp.Send(Pedido, Pedido.Length, New IPEndPoint(IPAddress.Loopback, 1434))
                Dim Origem As New IPEndPoint(IPAddress.Any, 0)
                Dim Resposta As Byte() = Udp.Receive(Origem)
                ' SVR_RESP: 5, the length, then "ServerName;...;InstanceName;SQLEXPRESS;...".
                Instalado = Resposta.Length > 3 AndAlso Resposta(0) = 5 AndAlso
                    Encoding.ASCII.GetString(Resposta, 3, Resposta.Length - 3).ToUpperInvariant().Contains(";SQLEXPRESS;")
            End Using
        Catch ex As SocketException
            Instalado = False
        End Try

        If Not Instalado Then
            MsgBox(ClsIdioma.Traducoes("Não foi encontrada a instância SQLEXPRESS do SQL Server") & "!", MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If
    End Sub

End Class
