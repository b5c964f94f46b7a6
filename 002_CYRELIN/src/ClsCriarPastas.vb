Imports System.IO

Public Class ClsCriarPastas
    ''' <summary>
    ''' Builds the folder tree beside the executable and, when that succeeds, empties WEBCAM and
    ''' IMAGENS\ERROS. It can be called repeatedly, since existing folders are kept.
    ''' </summary>
    Public Shared Sub Criar()
        Dim StrArmazenaCaminhoExe As String

        ' Argument 0 is the path the executable was started with. Its directory is the root for
        ' every folder below.
        StrArmazenaCaminhoExe = IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0))

        Dim STR_CAMINHO_BD As String
        STR_CAMINHO_BD = StrArmazenaCaminhoExe + "\BD"

        Dim STR_CAMINHO_BD_BACKUPS As String
        STR_CAMINHO_BD_BACKUPS = StrArmazenaCaminhoExe + "\BD\BACKUPS"

        Dim STR_CAMINHO_BD_RESTORE As String
        STR_CAMINHO_BD_RESTORE = StrArmazenaCaminhoExe + "\BD\RESTORE"

        Dim STR_CAMINHO_DLLS As String
        STR_CAMINHO_DLLS = StrArmazenaCaminhoExe + "\DLLS"

        Dim STR_CAMINHO_DOCS As String
        STR_CAMINHO_DOCS = StrArmazenaCaminhoExe + "\DOCS"

        Dim STR_CAMINHO_DOCS_PT As String
        STR_CAMINHO_DOCS_PT = StrArmazenaCaminhoExe + "\DOCS\PT"

        Dim STR_CAMINHO_DOCS_ES As String
        STR_CAMINHO_DOCS_ES = StrArmazenaCaminhoExe + "\DOCS\ES"

        Dim STR_CAMINHO_DOCS_FR As String
        STR_CAMINHO_DOCS_FR = StrArmazenaCaminhoExe + "\DOCS\FR"

        Dim STR_CAMINHO_DOCS_EN As String
        STR_CAMINHO_DOCS_EN = StrArmazenaCaminhoExe + "\DOCS\EN"

        Dim STR_CAMINHO_DOCS_DE As String
        STR_CAMINHO_DOCS_DE = StrArmazenaCaminhoExe + "\DOCS\DE"


        Dim STR_CAMINHO_IMPORT As String
        STR_CAMINHO_IMPORT = StrArmazenaCaminhoExe + "\IMPORT"

        Dim STR_CAMINHO_JSON As String
        STR_CAMINHO_JSON = StrArmazenaCaminhoExe + "\JSON"

        Dim STR_CAMINHO_LOG As String
        STR_CAMINHO_LOG = StrArmazenaCaminhoExe + "\LOG"

        Dim STR_CAMINHO_MAPAS As String
        STR_CAMINHO_MAPAS = StrArmazenaCaminhoExe + "\MAPAS"

        Dim STR_CAMINHO_WEBCAM As String
        STR_CAMINHO_WEBCAM = StrArmazenaCaminhoExe + "\WEBCAM"

        Dim STR_DSR As String
        STR_DSR = StrArmazenaCaminhoExe + "\DSR"


        Dim STR_CAMINHO_IMAGENS As String
        STR_CAMINHO_IMAGENS = StrArmazenaCaminhoExe + "\IMAGENS"

        Dim STR_CAMINHO_IMAGENS_Erros As String
        STR_CAMINHO_IMAGENS_Erros = StrArmazenaCaminhoExe + "\IMAGENS\ERROS"

        Dim STR_CAMINHO_OUTROS As String
        STR_CAMINHO_OUTROS = StrArmazenaCaminhoExe + "\OUTROS"

        Dim STR_CAMINHO_FONTES As String
        STR_CAMINHO_FONTES = StrArmazenaCaminhoExe + "\FONTES"


        Dim Strpasta As New DirectoryInfo(STR_CAMINHO_BD)
        Dim Strpasta_02 As New DirectoryInfo(STR_CAMINHO_BD_BACKUPS)
        Dim Strpasta_03 As New DirectoryInfo(STR_CAMINHO_BD_RESTORE)
        Dim Strpasta_04 As New DirectoryInfo(STR_CAMINHO_DLLS)
        Dim Strpasta_05 As New DirectoryInfo(STR_CAMINHO_DOCS)
        Dim Strpasta_06 As New DirectoryInfo(STR_CAMINHO_DOCS_PT)
        Dim Strpasta_07 As New DirectoryInfo(STR_CAMINHO_DOCS_ES)
        Dim Strpasta_08 As New DirectoryInfo(STR_CAMINHO_DOCS_FR)
        Dim Strpasta_09 As New DirectoryInfo(STR_CAMINHO_DOCS_EN)
        Dim Strpasta_10 As New DirectoryInfo(STR_CAMINHO_DOCS_DE)
        Dim Strpasta_11 As New DirectoryInfo(STR_CAMINHO_IMPORT)
        Dim Strpasta_12 As New DirectoryInfo(STR_CAMINHO_JSON)
        Dim Strpasta_13 As New DirectoryInfo(STR_CAMINHO_LOG)
        Dim Strpasta_14 As New DirectoryInfo(STR_CAMINHO_MAPAS)
        Dim Strpasta_15 As New DirectoryInfo(STR_CAMINHO_WEBCAM)
        Dim Strpasta_16 As New DirectoryInfo(STR_DSR)
        Dim Strpasta_17 As New DirectoryInfo(STR_CAMINHO_IMAGENS)
        Dim Strpasta_18 As New DirectoryInfo(STR_CAMINHO_IMAGENS_Erros)
        Dim Strpasta_19 As New DirectoryInfo(STR_CAMINHO_OUTROS)
        Dim Strpasta_20 As New DirectoryInfo(STR_CAMINHO_FONTES)

        Try
            ' DirectoryInfo.Create also makes missing parent folders and does nothing when the
            ' folder exists. The order below, with the DOCS language folders last, therefore does
            ' not matter.
            If Strpasta.Exists Then
            Else
                Strpasta.Create()
            End If

            If Strpasta_02.Exists Then
            Else
                Strpasta_02.Create()
            End If

            If Strpasta_03.Exists Then
            Else
                Strpasta_03.Create()
            End If


            If Strpasta_04.Exists Then
            Else
                Strpasta_04.Create()
            End If

            If Strpasta_05.Exists Then
            Else
                Strpasta_05.Create()
            End If

            If Strpasta_11.Exists Then
            Else
                Strpasta_11.Create()
            End If

            If Strpasta_12.Exists Then
            Else
                Strpasta_12.Create()
            End If

            If Strpasta_13.Exists Then
            Else
                Strpasta_13.Create()
            End If

            If Strpasta_14.Exists Then
            Else
                Strpasta_14.Create()
            End If

            If Strpasta_15.Exists Then
            Else
                Strpasta_15.Create()
            End If

            If Strpasta_16.Exists Then
            Else
                Strpasta_16.Create()
            End If

            If Strpasta_17.Exists Then
            Else
                Strpasta_17.Create()
            End If

            If Strpasta_18.Exists Then
            Else
                Strpasta_18.Create()
            End If

            If Strpasta_06.Exists Then
            Else
                Strpasta_06.Create()
            End If

            If Strpasta_07.Exists Then
            Else
                Strpasta_07.Create()
            End If

            If Strpasta_08.Exists Then
            Else
                Strpasta_08.Create()
            End If

            If Strpasta_09.Exists Then
            Else
                Strpasta_09.Create()
            End If

            If Strpasta_10.Exists Then
            Else
                Strpasta_10.Create()
            End If

            If Strpasta_19.Exists Then
            Else
                Strpasta_19.Create()
            End If

            If Strpasta_20.Exists Then
            Else
                Strpasta_20.Create()
            End If

        Catch ex As Exception

            ' Any failure while creating folders ends the method here, so WEBCAM and ERROS are not
            ' cleared on that run.
            Exit Sub

        End Try

        ' Only top-level files are deleted; subfolders stay. This loop is outside the Try, so a
        ' locked or read-only file throws to the caller, leaving the remaining files and the ERROS
        ' folder untouched.
        For Each StrFicheiro As String In Directory.GetFiles(STR_CAMINHO_WEBCAM, "*.*", SearchOption.TopDirectoryOnly)

            File.Delete(StrFicheiro)

        Next

        ' Same clearing for IMAGENS\ERROS. It runs only if the WEBCAM loop finished without error.
        For Each StrFicheiro As String In Directory.GetFiles(STR_CAMINHO_IMAGENS_Erros, "*.*", SearchOption.TopDirectoryOnly)

            File.Delete(StrFicheiro)

        Next

    End Sub
End Class
