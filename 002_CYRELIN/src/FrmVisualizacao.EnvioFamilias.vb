Imports System.Data.SqlClient
Imports System.IO.Compression
Imports System.Text

Partial Public Class FrmVisualizacao
    Inherits Form

    ''' <summary>
    ''' Toggles sending of the selected family to the selected terminal when the send cell is
    ''' entered. It reads the FAMILIAPOSTO row and flips its flag, then rewrites the family's
    ''' FAMILIAS row with a rebuilt 128-byte blocking list and reloads the screen. Each write runs
    ''' on its own connection; the FAMILIAPOSTO row is written just before the FAMILIAS row.
    ''' </summary>
    Private Sub DGVFamiliasPosto_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamiliasPosto.CellEnter
        ' StrCodPostoSend1 and StrCodigoFamiliaReaderSend1 are filled from the SELECT and become
        ' the key values in the WHERE clause of every UPDATE below. StrCodPostoSend1 also picks
        ' which slot the turn-on branch claims for the terminal.
        Dim StrCodPostoSend1 As String
        Dim StrCodigoFamiliaReaderSend1 As String
        Dim StrNomeFamiliaReaderSend1 As String
        Dim BolEnviarSend1 As Boolean
        Dim StrFamiliaVariavelSend1 As String
        ' Receives the SENDPn column name for the FAMILIAPOSTO UPDATE in the turn-on branch. It
        ' starts as Nothing and is set to an empty string before the name is chosen.
        Dim StrCampoPostoSend1 As String

        ' CellEnter fires whenever the Enviar check column becomes the current cell, so moving onto
        ' it by keyboard toggles the flag just as a click does.
        If DGVFamiliasPosto.Columns(e.ColumnIndex).Name = "Enviar" And T1 = "" Then
            ' The SELECT runs on a connection of its own, separate from the connections each
            ' branch opens later for its two writes.
            Dim EnviarConnectionSend1 As New SqlConnection
            ' The SELECT and the two writes of whichever branch runs each get a new connection
            ' built from this same connection string, so the handler itself opens three
            ' connections, one after another.
            EnviarConnectionSend1.ConnectionString = ClsLigacaoSql.StrQueryLig
            EnviarConnectionSend1.Open()
            ' Placed after Open, so a failure to open the connection is raised to the caller. Any
            ' error from here on jumps to MErroNEmpresa, which shows it and ends the handler.
            On Error GoTo MErroNEmpresa
            Using EnviarConnectionSend1
                ' WITH(NOLOCK) reads without waiting on locks held by other sessions, so the flag
                ' read here can include changes another session has not yet committed.
                Dim EnviarQuerySend1 As String = "SELECT * FROM FAMILIAPOSTO WITH(NOLOCK) WHERE CODEMPRESA = @CODEMPRESA" &
                " AND CODPOSTO = @CODPOSTO" &
                " AND CODFAMILIA = @CODFAMILIA"

                ' Company, terminal and family together pick the row. SELECT * returns every
                ' column, but only codposto, codfamilia, nomefamilia and enviar are read from it.
                Dim EnviarCommandSend1 As New SqlCommand(EnviarQuerySend1, EnviarConnectionSend1)
                ' NEmpresa() is called again for each command in this handler, so the SELECT and
                ' both UPDATEs each filter on the company it returns at that moment.
                EnviarCommandSend1.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' SelectedCells is indexed by position in the selection, not by column. Index 8 lands
                ' on the terminal code (Posto) only when a whole row of DGVTerminais1 is selected. The
                ' family code is read from the entered row's CodFamilia cell.
                EnviarCommandSend1.Parameters.AddWithValue("@CODPOSTO", Me.DGVTerminais1.SelectedCells(8).Value)
                ' The family code for the SELECT comes from the grid cell, while the UPDATEs use
                ' the value read back from the row. The equality filter makes the two the same
                ' whenever a row is found.
                EnviarCommandSend1.Parameters.AddWithValue("@CODFAMILIA", Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value)
                ' The reader is forward-only and holds the open connection until End Using closes
                ' it, so nothing else runs on this connection meanwhile.
                Dim EnviarReaderSend1 As SqlDataReader = EnviarCommandSend1.ExecuteReader
                ' With no matching row, or with NULL columns, the locals keep their defaults: the flag
                ' stays False and the codes stay Nothing, so the handler takes the turn-on branch.
                If EnviarReaderSend1.HasRows Then
                    ' Only the first matching row is read. If several rows share company, terminal
                    ' and family, the others are ignored.
                    EnviarReaderSend1.Read()
                    ' codposto needs no DBNull check: the WHERE clause's equality test on CODPOSTO
                    ' never matches a NULL, so a row that reaches here always has a value in it.
                    StrCodPostoSend1 = EnviarReaderSend1("codposto")
                    If IsDBNull(EnviarReaderSend1("codfamilia")) = False Then
                        StrCodigoFamiliaReaderSend1 = EnviarReaderSend1("codfamilia")
                    End If
                    If IsDBNull(EnviarReaderSend1("nomefamilia")) = False Then
                        StrNomeFamiliaReaderSend1 = EnviarReaderSend1("nomefamilia")
                    End If
                    If IsDBNull(EnviarReaderSend1("enviar")) = False Then
                        ' The ENVIAR value is converted to Boolean, so a bit column gives True for
                        ' 1 and False for 0, and a numeric column gives True for any non-zero
                        ' value.
                        BolEnviarSend1 = EnviarReaderSend1("enviar")
                    End If
                End If

                ' The needed values are already copied into locals, because End Using closes the
                ' connection, and with it the reader still open on it.
            End Using

            ' False, including a NULL flag or a missing row, turns sending on; True turns it off.
            If BolEnviarSend1 = False Then
                StrFamiliaVariavelSend1 = ""
                StrCampoPostoSend1 = ""

                ' Only terminal codes 1 to 10 produce column names, and these names are pasted
                ' into the SQL text, so this list limits which columns can be named. Code 4 gives
                ' SENDP4 and POSTOSSEND4. Any other code leaves the names empty, the UPDATE text
                ' is malformed, the server rejects it, and the error jump ends the handler before
                ' any write.
                Select Case Me.DGVTerminais1.SelectedCells(8).Value
                    ' All ten cases build the names in the same way from the cell value. The list
                    ' only decides which values are admitted at all.
                    Case 1
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 2
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 3
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 4
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 5
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 6
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 7
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 8
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 9
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 10
                        StrFamiliaVariavelSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                        StrCampoPostoSend1 = "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value
                End Select

                ' Created here but opened only just before its UPDATE runs, after the whole list
                ' below has been built.
                Dim SendConnectionSend1 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' The column name is concatenated because a SqlCommand parameter can carry only a
                ' value, not a column name.
                Dim SendCommandSend1 As New SqlCommand("UPDATE FAMILIAPOSTO " &
                                                       "SET ENVIAR = 1, " &
                                                       StrCampoPostoSend1 &
                                                       " = 1 " &
                                                       "WHERE CODPOSTO = @CODPOSTO" &
                                                       " AND CODFAMILIA = @CODFAMILIA" &
                                                       " AND ISNULL(NOMEFAMILIA, '') = @NOMEFAMILIA" &
                                                       " AND CODEMPRESA = @CODEMPRESA", SendConnectionSend1)
                ' The terminal code here is the one read back from the row, which the SELECT
                ' forced to equal the terminal selected in DGVTerminais1.
                SendCommandSend1.Parameters.AddWithValue("@CODPOSTO", StrCodPostoSend1)
                ' This is the family code as read from the row. Together with the name and the
                ' company below, the WHERE clause targets the same row the SELECT found.
                SendCommandSend1.Parameters.AddWithValue("@CODFAMILIA", StrCodigoFamiliaReaderSend1)
                ' A NULL family name is sent as an empty string, and the WHERE clause reads a
                ' NULL NOMEFAMILIA as '' so that row still matches.
                SendCommandSend1.Parameters.AddWithValue("@NOMEFAMILIA", If(StrNomeFamiliaReaderSend1, ""))
                SendCommandSend1.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())

                'BLACKLIST POSTO
                Dim EnviarBlacklistPostoSend1(127) As Integer
                ' GetBLKFamiliaPosto receives the terminal and family codes read from the row, and
                ' the text it returns is decoded from Base64 just below.
                Dim BlackListPosto1PostoSend1 As String = GetBLKFamiliaPosto(StrCodPostoSend1, StrCodigoFamiliaReaderSend1)

                Dim Send_By1 As Byte()
                ' The value must be valid Base64 that decodes to at least 11 bytes, since the loop
                ' below reads positions 0 to 10. Otherwise an exception goes to the error jump.
                Send_By1 = System.Convert.FromBase64String(BlackListPosto1PostoSend1)
                Dim Send_OriginalString1 As String = System.Text.Encoding.ASCII.GetString(Send_By1)

                Dim v_StrCodigoGrupoPostoSend1 As String = "0"
                Dim v_StrBL1PostoSend1 As String = "0"
                Dim v_StrBL2PostoSend1 As String = "0"
                Dim v_StrBL3PostoSend1 As String = "0"
                Dim v_StrBL4PostoSend1 As String = "0"
                Dim v_StrBL5PostoSend1 As String = "0"
                Dim v_StrBL6PostoSend1 As String = "0"
                Dim v_StrBL7PostoSend1 As String = "0"
                Dim v_StrBL8PostoSend1 As String = "0"
                Dim v_StrBL9PostoSend1 As String = "0"
                Dim v_StrBL10PostoSend1 As String = "0"

                Dim v_StrCodigoPostoSend1 As String = "0"
                Dim PLU1PostoSend1 As String = "0"
                Dim PLU2PostoSend1 As String = "0"
                Dim PLU3PostoSend1 As String = "0"
                Dim PLU4PostoSend1 As String = "0"
                Dim PLU5PostoSend1 As String = "0"
                Dim PLU6PostoSend1 As String = "0"
                Dim PLU7PostoSend1 As String = "0"
                Dim PLU8PostoSend1 As String = "0"
                Dim PLU9PostoSend1 As String = "0"
                Dim PLU10PostoSend1 As String = "0"

                For IntPosicaoSend1 As Integer = 0 To 10
                    v_StrCodigoGrupoPostoSend1 = Send_By1(IntPosicaoSend1)
                    If v_StrCodigoGrupoPostoSend1 = 0 Then
                        EnviarBlacklistPostoSend1(IntPosicaoSend1) = 0
                    Else
                        EnviarBlacklistPostoSend1(IntPosicaoSend1) = 1
                        Select Case v_StrCodigoGrupoPostoSend1
                            Case 1
                                v_StrBL1PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 2
                                v_StrBL2PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 3
                                v_StrBL3PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 4
                                v_StrBL4PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 5
                                v_StrBL5PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 6
                                v_StrBL6PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 7
                                v_StrBL7PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 8
                                v_StrBL8PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 9
                                v_StrBL9PostoSend1 = v_StrCodigoGrupoPostoSend1
                            Case 10
                                v_StrBL10PostoSend1 = v_StrCodigoGrupoPostoSend1
                        End Select
                    End If
                Next

                Dim BLBytesPostoSend1(127) As Byte
                BLBytesPostoSend1(0) = v_StrCodigoGrupoPostoSend1
                BLBytesPostoSend1(1) = v_StrBL1PostoSend1
                BLBytesPostoSend1(2) = v_StrBL2PostoSend1
                BLBytesPostoSend1(3) = v_StrBL3PostoSend1
                BLBytesPostoSend1(4) = v_StrBL4PostoSend1
                BLBytesPostoSend1(5) = v_StrBL5PostoSend1
                BLBytesPostoSend1(6) = v_StrBL6PostoSend1
                BLBytesPostoSend1(7) = v_StrBL7PostoSend1
                BLBytesPostoSend1(8) = v_StrBL8PostoSend1
                BLBytesPostoSend1(9) = v_StrBL9PostoSend1
                BLBytesPostoSend1(10) = v_StrBL10PostoSend1
                Dim StrBlackListBLPostoSend1 As String = System.Convert.ToBase64String(BLBytesPostoSend1)

                ' Only the slot matching the row's terminal code gets that code; the rest stay
                ' "0". Code 7 sets PLU7PostoSend1 to "7". The slot checks further down rely on
                ' exactly this one slot being non-zero.
                Select Case StrCodPostoSend1
                    ' The string code is compared with Integer cases, so it is converted to a
                    ' number first. A code that is not numeric throws, and the error jump ends the
                    ' handler before any write. A code outside 1 to 10 leaves every PLU slot at
                    ' "0", so all ten slots are then read from the FAMILIAS columns.
                    Case 1
                        PLU1PostoSend1 = StrCodPostoSend1
                    Case 2
                        PLU2PostoSend1 = StrCodPostoSend1
                    Case 3
                        PLU3PostoSend1 = StrCodPostoSend1
                    Case 4
                        PLU4PostoSend1 = StrCodPostoSend1
                    Case 5
                        PLU5PostoSend1 = StrCodPostoSend1
                    Case 6
                        PLU6PostoSend1 = StrCodPostoSend1
                    Case 7
                        PLU7PostoSend1 = StrCodPostoSend1
                    Case 8
                        PLU8PostoSend1 = StrCodPostoSend1
                    Case 9
                        PLU9PostoSend1 = StrCodPostoSend1
                    Case 10
                        PLU10PostoSend1 = StrCodPostoSend1
                End Select

                Erase BLBytesPostoSend1
                ReDim BLBytesPostoSend1(127)
                BLBytesPostoSend1(0) = v_StrCodigoPostoSend1
                BLBytesPostoSend1(1) = PLU1PostoSend1
                BLBytesPostoSend1(2) = PLU2PostoSend1
                BLBytesPostoSend1(3) = PLU3PostoSend1
                BLBytesPostoSend1(4) = PLU4PostoSend1
                BLBytesPostoSend1(5) = PLU5PostoSend1
                BLBytesPostoSend1(6) = PLU6PostoSend1
                BLBytesPostoSend1(7) = PLU7PostoSend1
                BLBytesPostoSend1(8) = PLU8PostoSend1
                BLBytesPostoSend1(9) = PLU9PostoSend1
                BLBytesPostoSend1(10) = PLU10PostoSend1
                Dim StrBlackListPLUPostoSend1 As String = System.Convert.ToBase64String(BLBytesPostoSend1)

                Dim BL1PostoSend1, BL2PostoSend1, BL3PostoSend1, BL4PostoSend1, BL5PostoSend1, BL6PostoSend1, BL7PostoSend1, BL8PostoSend1, BL9PostoSend1, BL10PostoSend1 As String

                BL1PostoSend1 = ""
                BL2PostoSend1 = ""
                BL3PostoSend1 = ""
                BL4PostoSend1 = ""
                BL5PostoSend1 = ""
                BL6PostoSend1 = ""
                BL7PostoSend1 = ""
                BL8PostoSend1 = ""
                BL9PostoSend1 = ""
                BL10PostoSend1 = ""
                ' Stays empty unless the terminal code is 1 to 10. It becomes the POSTOSSENDn
                ' column name in the SET clause of the FAMILIAS UPDATE.
                Dim StrCampoPostoFamiliaSend1 As String = ""

                Select Case Me.DGVTerminais1.SelectedCells(8).Value
                    ' This case list matches the one used for SENDPn above, so both column names
                    ' are either set together or left empty together.
                    Case 1
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 2
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 3
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 4
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 5
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 6
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 7
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 8
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 9
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 10
                        StrCampoPostoFamiliaSend1 = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                End Select

                ' Slot 1 starts at "0". That value becomes a zero byte in the list when neither
                ' the turn-on code nor POSTOSSEND1 supplies anything.
                Dim V_StrCodPosto1 As String = "0"

                ' The terminal being turned on takes its own code in its slot, because
                ' FAMILIAS.POSTOSSENDn is written only by the UPDATE further down. Every other
                ' slot keeps whatever the family already holds.
                If PLU1PostoSend1 <> 0 Then
                    ' PLU1PostoSend1 holds "1" only when the row's terminal code is 1. The string
                    ' is compared with 0 as a number, so "0" takes the Else path.
                    V_StrCodPosto1 = PLU1PostoSend1
                Else
                    ' The last non-empty entry between semicolons wins: "4;" gives "4", "2;5"
                    ' gives "5", and "" or ";" leave "0".
                    Dim StrPostosTerminal1 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND1")
                    ' Split would throw a NullReferenceException on Nothing, and that would reach
                    ' the error jump. The loop therefore depends on GetPostosSEND returning a
                    ' string.
                    Dim Split1 As String() = StrPostosTerminal1.Split(";"c)
                    Dim terminal1 As String
                    For Each terminal1 In Split1
                        If terminal1 <> "" Then
                            V_StrCodPosto1 = terminal1
                        End If
                    Next terminal1
                End If

2:

                ' Turning on terminal 2 fills this slot with "2" from PLU2PostoSend1. Turning on
                ' any other terminal leaves the slot to whatever POSTOSSEND2 holds.
                Dim V_StrCodPosto2 As String = "0"

                ' Same rule as slot 1, applied to slot 2; slots 3 to 10 repeat it with their own
                ' column.
                If PLU2PostoSend1 <> 0 Then
                    ' With terminal 2 being turned on, this "2" ends up as byte 2 of the list.
                    V_StrCodPosto2 = PLU2PostoSend1
                Else
                    Dim StrPostosTerminal2 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND2")
                    Dim Split2 As String() = StrPostosTerminal2.Split(";"c)
                    Dim terminal2 As String
                    For Each terminal2 In Split2
                        If terminal2 <> "" Then
                            V_StrCodPosto2 = terminal2
                        End If
                    Next terminal2
                End If

3:

                ' With terminal 7 turned on and POSTOSSEND3 holding "3;", the split gives "3" and
                ' "", so this slot ends as "3".
                Dim V_StrCodPosto3 As String = "0"

                If PLU3PostoSend1 <> 0 Then
                    V_StrCodPosto3 = PLU3PostoSend1
                Else
                    ' Each slot's read is independent: slot 3 is read from POSTOSSEND3 whatever
                    ' slots 1 and 2 returned.
                    Dim StrPostosTerminal3 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND3")
                    Dim Split3 As String() = StrPostosTerminal3.Split(";"c)
                    Dim terminal3 As String
                    For Each terminal3 In Split3
                        If terminal3 <> "" Then
                            V_StrCodPosto3 = terminal3
                        End If
                    Next terminal3
                End If

4:

                Dim V_StrCodPosto4 As String = "0"

                If PLU4PostoSend1 <> 0 Then
                    V_StrCodPosto4 = PLU4PostoSend1
                Else
                    Dim StrPostosTerminal4 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND4")
                    Dim Split4 As String() = StrPostosTerminal4.Split(";"c)
                    Dim terminal4 As String
                    For Each terminal4 In Split4
                        If terminal4 <> "" Then
                            V_StrCodPosto4 = terminal4
                        End If
                    Next terminal4
                End If

5:

                ' An empty POSTOSSEND5 splits into a single empty entry, and the loop skips it, so
                ' slot 5 keeps "0".
                Dim V_StrCodPosto5 As String = "0"

                If PLU5PostoSend1 <> 0 Then
                    V_StrCodPosto5 = PLU5PostoSend1
                Else
                    Dim StrPostosTerminal5 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND5")
                    Dim Split5 As String() = StrPostosTerminal5.Split(";"c)
                    Dim terminal5 As String
                    For Each terminal5 In Split5
                        If terminal5 <> "" Then
                            V_StrCodPosto5 = terminal5
                        End If
                    Next terminal5
                End If

6:

                Dim V_StrCodPosto6 As String = "0"

                If PLU6PostoSend1 <> 0 Then
                    V_StrCodPosto6 = PLU6PostoSend1
                Else
                    Dim StrPostosTerminal6 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND6")
                    Dim Split6 As String() = StrPostosTerminal6.Split(";"c)
                    Dim terminal6 As String
                    For Each terminal6 In Split6
                        If terminal6 <> "" Then
                            V_StrCodPosto6 = terminal6
                        End If
                    Next terminal6
                End If

7:

                Dim V_StrCodPosto7 As String = "0"

                If PLU7PostoSend1 <> 0 Then
                    V_StrCodPosto7 = PLU7PostoSend1
                Else
                    Dim StrPostosTerminal7 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND7")
                    Dim Split7 As String() = StrPostosTerminal7.Split(";"c)
                    Dim terminal7 As String
                    For Each terminal7 In Split7
                        If terminal7 <> "" Then
                            V_StrCodPosto7 = terminal7
                        End If
                    Next terminal7
                End If

8:

                Dim V_StrCodPosto8 As String = "0"

                If PLU8PostoSend1 <> 0 Then
                    V_StrCodPosto8 = PLU8PostoSend1
                Else
                    Dim StrPostosTerminal8 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND8")
                    Dim Split8 As String() = StrPostosTerminal8.Split(";"c)
                    Dim terminal8 As String
                    For Each terminal8 In Split8
                        If terminal8 <> "" Then
                            V_StrCodPosto8 = terminal8
                        End If
                    Next terminal8
                End If

9:

                Dim V_StrCodPosto9 As String = "0"

                If PLU9PostoSend1 <> 0 Then
                    V_StrCodPosto9 = PLU9PostoSend1
                Else
                    Dim StrPostosTerminal9 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND9")
                    Dim Split9 As String() = StrPostosTerminal9.Split(";"c)
                    Dim terminal9 As String
                    For Each terminal9 In Split9
                        If terminal9 <> "" Then
                            V_StrCodPosto9 = terminal9
                        End If
                    Next terminal9
                End If

10:

                ' Slot 10 is the last one filled. Its result goes to byte 10, the highest position
                ' the list uses.
                Dim V_StrCodPosto10 As String = "0"

                If PLU10PostoSend1 <> 0 Then
                    V_StrCodPosto10 = PLU10PostoSend1
                Else
                    Dim StrPostosTerminal10 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND10")
                    Dim Split10 As String() = StrPostosTerminal10.Split(";"c)
                    Dim terminal10 As String
                    For Each terminal10 In Split10
                        If terminal10 <> "" Then
                            V_StrCodPosto10 = terminal10
                        End If
                    Next terminal10
                End If

20:

                ' List layout: byte 0 is always 0, bytes 1 to 10 hold the code for slots 1 to 10
                ' or 0, and bytes 11 to 127 stay 0. Turning on terminal 3 while POSTOSSEND5 holds
                ' "5" gives 0,0,0,3,0,5,0,...
                Dim BLBytesEnviarSend1(127) As Byte

                ' Byte 0 is set from "0", which converts to 0, the value a new Byte array element
                ' already holds.
                BLBytesEnviarSend1(0) = "0"
                ' Each string is converted implicitly to Byte, so a slot value must be a whole
                ' number from 0 to 255. A value such as "300", or anything that is not a number,
                ' throws, and the error jump ends the handler before either table is written.
                BLBytesEnviarSend1(1) = V_StrCodPosto1
                ' Bytes 2 to 10 follow slot for slot, so byte n always carries the value for
                ' terminal n.
                BLBytesEnviarSend1(2) = V_StrCodPosto2
                BLBytesEnviarSend1(3) = V_StrCodPosto3
                BLBytesEnviarSend1(4) = V_StrCodPosto4
                BLBytesEnviarSend1(5) = V_StrCodPosto5
                BLBytesEnviarSend1(6) = V_StrCodPosto6
                BLBytesEnviarSend1(7) = V_StrCodPosto7
                BLBytesEnviarSend1(8) = V_StrCodPosto8
                BLBytesEnviarSend1(9) = V_StrCodPosto9
                BLBytesEnviarSend1(10) = V_StrCodPosto10
                ' 128 bytes encode to 172 Base64 characters, ending in a single '=' pad.
                Dim StrBlackListEnviarSend1 As String = System.Convert.ToBase64String(BLBytesEnviarSend1)

                ' A separate new connection for the FAMILIAS write, independent of the one used
                ' for FAMILIAPOSTO.
                Dim SendConnectionSend1Posto As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' POSTOSSENDn gets the terminal code n itself, which is the value the slot loops
                ' read back for that slot on the next rebuild.
                Dim SendCommandSend1Posto As New SqlCommand("UPDATE FAMILIAS " &
                                                       "SET ENVIAR = 1 , " &
                                                       StrCampoPostoFamiliaSend1 & " = @VALORPOSTO" & " , " &
                                                       "BLACKLIST = @BLACKLIST" & " , " &
                                                       "SENDP" & Me.DGVTerminais1.SelectedCells(8).Value & " = 1 " &
                                                       "WHERE CODFAMILIA = @CODFAMILIA" &
                                                       " AND ISNULL(NOMEFAMILIA, '') = @NOMEFAMILIA" & " " &
                                                       "AND CODEMPRESA = @CODEMPRESA", SendConnectionSend1Posto)
                ' AddWithValue infers the parameter's SQL type from the cell value's runtime type,
                ' for example int for an Integer and nvarchar for a String.
                SendCommandSend1Posto.Parameters.AddWithValue("@VALORPOSTO", Me.DGVTerminais1.SelectedCells(8).Value)
                ' The 172-character text replaces BLACKLIST as a whole. Nothing from the old list
                ' is kept beyond the POSTOSSENDn values read into the slots above.
                SendCommandSend1Posto.Parameters.AddWithValue("@BLACKLIST", StrBlackListEnviarSend1)
                ' Family code and name come from the row read earlier, so this UPDATE targets the
                ' FAMILIAS row whose code, name and company match that FAMILIAPOSTO row.
                SendCommandSend1Posto.Parameters.AddWithValue("@CODFAMILIA", StrCodigoFamiliaReaderSend1)
                SendCommandSend1Posto.Parameters.AddWithValue("@NOMEFAMILIA", If(StrNomeFamiliaReaderSend1, ""))
                SendCommandSend1Posto.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())

                ' The FAMILIAPOSTO row is written only now, once the list is built, so a failing
                ' step above leaves both tables as they were.
                Using SendConnectionSend1
                    ' Each connection is opened only here, after every command has been built, and
                    ' stays open for its single statement only.
                    SendConnectionSend1.Open()
                    SendCommandSend1.ExecuteNonQuery()
                End Using
                ' The two statements run on separate connections with no transaction joining them.
                ' If this one fails, the FAMILIAPOSTO change already made stays, and the error
                ' message is shown.
                Using SendConnectionSend1Posto
                    SendConnectionSend1Posto.Open()
                    SendCommandSend1Posto.ExecuteNonQuery()
                End Using

                ' NFazDelete is set to True right before the reload, and the turn-off branch does
                ' the same.
                NFazDelete = True

                ' The Load handler is called directly with Nothing as its event arguments, so it
                ' must not read e.
                FrmVisualizacao_Load(Me, Nothing)

                ' Leaving here has the same effect as falling through to the Exit Sub at the end.
                ' Either way the error label is not reached.
                Exit Sub

            Else
                ' Turning off clears POSTOSSENDn in FAMILIAPOSTO, while turning on set SENDPn, so
                ' the two branches write different columns of this table.
                Dim SendConnectionSend1SemPosto As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' In this UPDATE the POSTOSSENDn name is built straight from the cell value. The
                ' 1-to-10 list is not applied here, only to the FAMILIAS UPDATE below.
                Dim SendCommandSend1SemPosto As New SqlCommand("UPDATE FAMILIAPOSTO " &
                                                       "SET ENVIAR = 0, " & "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value &
                                                       "= '' " &
                                                       "WHERE CODPOSTO = @CODPOSTO" &
                                                       " " &
                                                       "And CODFAMILIA = @CODFAMILIA" &
                                                       " And ISNULL(NOMEFAMILIA, '') = @NOMEFAMILIA" & " " &
                                                       "AND CODEMPRESA = @CODEMPRESA", SendConnectionSend1SemPosto)
                ' This branch runs only after a matched row set the flag. That row's codposto and
                ' codfamilia cannot be NULL, because the SELECT compared both for equality, so
                ' both parameters carry values.
                SendCommandSend1SemPosto.Parameters.AddWithValue("@CODPOSTO", StrCodPostoSend1)
                SendCommandSend1SemPosto.Parameters.AddWithValue("@CODFAMILIA", StrCodigoFamiliaReaderSend1)
                SendCommandSend1SemPosto.Parameters.AddWithValue("@NOMEFAMILIA", If(StrNomeFamiliaReaderSend1, ""))
                SendCommandSend1SemPosto.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())

                'FAMILIAS

                Dim v_StrBL1PostoSemPosto As String = ""
                Dim v_StrBL2PostoSemPosto As String = ""
                Dim v_StrBL3PostoSemPosto As String = ""
                Dim v_StrBL4PostoSemPosto As String = ""
                Dim v_StrBL5PostoSemPosto As String = ""
                Dim v_StrBL6PostoSemPosto As String = ""
                Dim v_StrBL7PostoSemPosto As String = ""
                Dim v_StrBL8PostoSemPosto As String = ""
                Dim v_StrBL9PostoSemPosto As String = ""
                Dim v_StrBL10PostoSemPosto As String = ""

                Dim BL1PostoSemPosto, BL2PostoSemPosto, BL3PostoSemPosto, BL4PostoSemPosto, BL5PostoSemPosto, BL6PostoSemPosto, BL7PostoSemPosto, BL8PostoSemPosto, BL9PostoSemPosto, BL10PostoSemPosto As String
                ' Receives the POSTOSSENDn name of the terminal being turned off. It names the
                ' column that the FAMILIAS UPDATE clears and marks which slot below is forced to
                ' 0.
                Dim StrCampoPostoFamiliaSendSemPosto As String = ""

                ' This is the same 1-to-10 list as in the turn-on branch. Outside it the name
                ' stays empty and the FAMILIAS UPDATE below is malformed.
                Select Case Me.DGVTerminais1.SelectedCells(8).Value
                    ' As in the turn-on branch, every case builds the name in the same way, and
                    ' only the admitted values matter.
                    Case 1
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 2
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 3
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 4
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 5
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 6
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 7
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 8
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 9
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                    Case 10
                        StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND" & Me.DGVTerminais1.SelectedCells(8).Value
                End Select

                ' Slot 1 stays "0" when it is the slot being turned off or when POSTOSSEND1 yields
                ' no non-empty entry.
                Dim V_StrCodPostoSemPosto1 As String = "0"

                ' The slot of the terminal being turned off is forced to 0 whatever POSTOSSENDn
                ' holds, so the rebuilt list leaves it out. Turning off 3 with POSTOSSEND1 = "1"
                ' and POSTOSSEND3 = "3" gives bytes 0,1,0,0,...
                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND1" Then
                    V_StrCodPostoSemPosto1 = "0"
                Else
                    ' When another terminal is being turned off, slot 1 keeps what POSTOSSEND1
                    ' currently holds, read through GetPostosSEND with the grid row's family code.
                    Dim StrPostosTerminalSemPosto1 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND1")
                    Dim Split1 As String() = StrPostosTerminalSemPosto1.Split(";"c)
                    Dim terminal1 As String
                    For Each terminal1 In Split1
                        If terminal1 <> "" Then
                            V_StrCodPostoSemPosto1 = terminal1
                        End If
                    Next terminal1
                End If

22:

                ' Same rule as slot 1 of this branch, applied to slot 2; slots 3 to 10 repeat it.
                Dim V_StrCodPostoSemPoste2 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND2" Then
                    V_StrCodPostoSemPoste2 = "0"
                Else
                    ' Slot 2 keeps POSTOSSEND2's last non-empty entry unless terminal 2 is the one
                    ' being turned off.
                    Dim StrPostosTerminalSemPosto2 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND2")
                    Dim Split2 As String() = StrPostosTerminalSemPosto2.Split(";"c)
                    Dim terminal2 As String
                    For Each terminal2 In Split2
                        If terminal2 <> "" Then
                            V_StrCodPostoSemPoste2 = terminal2
                        End If
                    Next terminal2
                End If

33:

                ' Turning off terminal 3 writes 0 here even if POSTOSSEND3 still holds "3". The
                ' UPDATE below clears that column, so the next rebuild reads it as empty too.
                Dim V_StrCodPostoSemPoste3 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND3" Then
                    V_StrCodPostoSemPoste3 = "0"
                Else
                    Dim StrPostosTerminalSemPosto3 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND3")
                    Dim Split3 As String() = StrPostosTerminalSemPosto3.Split(";"c)
                    Dim terminal3 As String
                    For Each terminal3 In Split3
                        If terminal3 <> "" Then
                            V_StrCodPostoSemPoste3 = terminal3
                        End If
                    Next terminal3
                End If

44:

                Dim V_StrCodPostoSemPoste4 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND4" Then
                    V_StrCodPostoSemPoste4 = "0"
                Else
                    Dim StrPostosTerminalSemPosto4 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND4")
                    Dim Split4 As String() = StrPostosTerminalSemPosto4.Split(";"c)
                    Dim terminal4 As String
                    For Each terminal4 In Split4
                        If terminal4 <> "" Then
                            V_StrCodPostoSemPoste4 = terminal4
                        End If
                    Next terminal4
                End If

55:

                ' With POSTOSSEND5 holding "5" and terminal 2 being turned off, this slot stays
                ' "5" and byte 5 is 5.
                Dim V_StrCodPostoSemPoste5 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND5" Then
                    V_StrCodPostoSemPoste5 = "0"
                Else
                    Dim StrPostosTerminalSemPosto5 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND5")
                    Dim Split5 As String() = StrPostosTerminalSemPosto5.Split(";"c)
                    Dim terminal5 As String
                    For Each terminal5 In Split5
                        If terminal5 <> "" Then
                            V_StrCodPostoSemPoste5 = terminal5
                        End If
                    Next terminal5
                End If

66:

                Dim V_StrCodPostoSemPoste6 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND6" Then
                    V_StrCodPostoSemPoste6 = "0"
                Else
                    Dim StrPostosTerminalSemPosto6 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND6")
                    Dim Split6 As String() = StrPostosTerminalSemPosto6.Split(";"c)
                    Dim terminal6 As String
                    For Each terminal6 In Split6
                        If terminal6 <> "" Then
                            V_StrCodPostoSemPoste6 = terminal6
                        End If
                    Next terminal6
                End If

77:

                Dim V_StrCodPostoSemPoste7 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND7" Then
                    V_StrCodPostoSemPoste7 = "0"
                Else
                    ' For a family also sent to terminal 7, POSTOSSEND7 holds "7;" and this slot
                    ' reads "7". Turning off any other terminal therefore keeps byte 7 at 7.
                    Dim StrPostosTerminalSemPosto7 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND7")
                    Dim Split7 As String() = StrPostosTerminalSemPosto7.Split(";"c)
                    Dim terminal7 As String
                    For Each terminal7 In Split7
                        If terminal7 <> "" Then
                            V_StrCodPostoSemPoste7 = terminal7
                        End If
                    Next terminal7
                End If

88:

                Dim V_StrCodPostoSemPoste8 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND8" Then
                    V_StrCodPostoSemPoste8 = "0"
                Else
                    Dim StrPostosTerminalSemPosto8 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND8")
                    Dim Split8 As String() = StrPostosTerminalSemPosto8.Split(";"c)
                    Dim terminal8 As String
                    For Each terminal8 In Split8
                        If terminal8 <> "" Then
                            V_StrCodPostoSemPoste8 = terminal8
                        End If
                    Next terminal8
                End If

99:

                Dim V_StrCodPostoSemPoste9 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND9" Then
                    V_StrCodPostoSemPoste9 = "0"
                Else
                    Dim StrPostosTerminalSemPosto9 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND9")
                    Dim Split9 As String() = StrPostosTerminalSemPosto9.Split(";"c)
                    Dim terminal9 As String
                    For Each terminal9 In Split9
                        If terminal9 <> "" Then
                            V_StrCodPostoSemPoste9 = terminal9
                        End If
                    Next terminal9
                End If

1010:

                ' The test on the column name is an exact string comparison, so slot 10 is forced
                ' to 0 only for POSTOSSEND10, and POSTOSSEND1 does not match it.
                Dim V_StrCodPostoSemPoste10 As String = "0"

                If StrCampoPostoFamiliaSendSemPosto = "POSTOSSEND10" Then
                    V_StrCodPostoSemPoste10 = "0"
                Else
                    Dim StrPostosTerminalSemPosto10 As String = GetPostosSEND(Me.DGVFamiliasPosto.Rows(e.RowIndex).Cells("CodFamilia").Value, "POSTOSSEND10")
                    Dim Split10 As String() = StrPostosTerminalSemPosto10.Split(";"c)
                    Dim terminal10 As String
                    For Each terminal10 In Split10
                        If terminal10 <> "" Then
                            V_StrCodPostoSemPoste10 = terminal10
                        End If
                    Next terminal10
                End If

2020:

                ' Same layout and same 172-character encoding as the turn-on list.
                Dim BLBytesEnviarSendSemPosto(127) As Byte

                ' Slot values go through the same conversion as in the turn-on list. Each must be
                ' a whole number from 0 to 255, or the error jump ends the handler before either
                ' write.
                BLBytesEnviarSendSemPosto(0) = "0"
                ' Byte n again carries slot n, and the byte of the terminal being turned off is 0.
                BLBytesEnviarSendSemPosto(1) = V_StrCodPostoSemPosto1
                BLBytesEnviarSendSemPosto(2) = V_StrCodPostoSemPoste2
                BLBytesEnviarSendSemPosto(3) = V_StrCodPostoSemPoste3
                BLBytesEnviarSendSemPosto(4) = V_StrCodPostoSemPoste4
                BLBytesEnviarSendSemPosto(5) = V_StrCodPostoSemPoste5
                BLBytesEnviarSendSemPosto(6) = V_StrCodPostoSemPoste6
                BLBytesEnviarSendSemPosto(7) = V_StrCodPostoSemPoste7
                BLBytesEnviarSendSemPosto(8) = V_StrCodPostoSemPoste8
                BLBytesEnviarSendSemPosto(9) = V_StrCodPostoSemPoste9
                BLBytesEnviarSendSemPosto(10) = V_StrCodPostoSemPoste10
                ' The rebuilt text replaces BLACKLIST as a whole in the UPDATE below.
                Dim StrBlackListEnviarSemPosto As String = System.Convert.ToBase64String(BLBytesEnviarSendSemPosto)

                ' As in the turn-on branch, the FAMILIAS write gets a connection of its own.
                Dim SendConnectionSendSemPosto As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' ENVIAR is cleared and the list is replaced. POSTOSSENDn is cleared to an empty
                ' string, as in FAMILIAPOSTO, so the slot loops read it as off; SENDPn is not
                ' touched here.
                Dim SendCommandSendSemPosto As New SqlCommand("UPDATE FAMILIAS " &
                                                       "SET ENVIAR = 0 , " &
                                                  StrCampoPostoFamiliaSendSemPosto &
                                                       " = @VALORPOSTO" &
                                                    " , " &
                                                        "BLACKLIST = @BLACKLIST" &
                                                       " " & "WHERE CODFAMILIA = @CODFAMILIA" &
                                                       " AND ISNULL(NOMEFAMILIA, '') = @NOMEFAMILIA" & " " &
                                                       "AND CODEMPRESA = @CODEMPRESA", SendConnectionSendSemPosto)
                ' Sent as an nvarchar empty string, since AddWithValue infers the type from the
                ' String value.
                SendCommandSendSemPosto.Parameters.AddWithValue("@VALORPOSTO", "")
                SendCommandSendSemPosto.Parameters.AddWithValue("@BLACKLIST", StrBlackListEnviarSemPosto)
                ' The family code and name come from the row read at the start, matching the WHERE
                ' clause of the FAMILIAPOSTO UPDATE above.
                SendCommandSendSemPosto.Parameters.AddWithValue("@CODFAMILIA", StrCodigoFamiliaReaderSend1)
                SendCommandSendSemPosto.Parameters.AddWithValue("@NOMEFAMILIA", If(StrNomeFamiliaReaderSend1, ""))
                SendCommandSendSemPosto.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' As when turning on, the FAMILIAPOSTO row is written just before the FAMILIAS row.
                Using SendConnectionSend1SemPosto
                    ' This write runs first. The FAMILIAS write below happens only if it succeeds,
                    ' because an error jumps straight to the message.
                    SendConnectionSend1SemPosto.Open()
                    SendCommandSend1SemPosto.ExecuteNonQuery()
                End Using
                Using SendConnectionSendSemPosto
                    ' If this second write fails, the FAMILIAPOSTO row has already been cleared
                    ' and stays cleared. No transaction spans the pair.
                    SendConnectionSendSemPosto.Open()
                    SendCommandSendSemPosto.ExecuteNonQuery()
                End Using

                NFazDelete = True

                ' The form is reloaded with Nothing as event arguments, after both writes. An
                ' error that Load does not handle itself also reaches the error label here, with
                ' both tables already written.
                FrmVisualizacao_Load(Me, Nothing)

            End If
        End If

        ' Ends the normal path so a run without errors, including a CellEnter on another column,
        ' never falls into the message below.
        Exit Sub
' Reached only through On Error GoTo. After the message the handler ends with no Resume, so any
' steps after the failing one are skipped.
MErroNEmpresa:
        ' Both fixed texts pass through Traducoes. Err.Description follows the translated text, an
        ' exclamation mark and a line break.
        MsgBox(Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & Err.Description, vbExclamation, Traducoes("INFORMAÇÃO"))
    End Sub


End Class
