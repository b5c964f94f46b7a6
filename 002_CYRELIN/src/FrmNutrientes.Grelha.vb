Imports System.Data.SqlClient

Partial Public Class FrmNutrientes
    Inherits Form

    ''' <summary>
    ''' Loads the record for the current grid row into the edit fields each time a cell gets focus;
    ''' every entry runs one query against NUTRIENTES.
    ''' </summary>
    Private Sub DGVNutrientes_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVNutrientes.CellEnter
        ' Any exception from the connection, the query, the grid cell lookup or a column
        ' conversion jumps straight to the Catch at the end. No box is written until the reader
        ' has been fully consumed, so the form never shows a mix of the old and the new record.
        Try
            ' RowCount counts the rows the grid shows at this moment, so after a search narrows
            ' the list it is the number of matches. With zero rows the Else branch blanks the form
            ' without opening any connection.
            If DGVNutrientes.RowCount > 0 Then
                ' NUMERO is converted to Integer when it is assigned below. A stored value outside
                ' the Int32 range therefore raises an overflow, which ends in the message box
                ' before any box is touched.
                Dim Numero As Integer = 0
                ' The four description strings start empty. Each is overwritten only when a
                ' matching row is read, and then with the column's own text.
                Dim Designacao As String = ""
                Dim Designacao2 As String = ""
                Dim Designacao3 As String = ""
                Dim Designacao4 As String = ""
                ' Valor01 to Valor20 hold the single values for TxtV1 to TxtV20. The two-digit
                ' names match the boxes by number, so Valor05 goes to TxtV5 and Valor20 to TxtV20.
                Dim Valor01 As String = ""
                Dim Valor02 As String = ""
                Dim Valor03 As String = ""
                Dim Valor04 As String = ""
                Dim Valor05 As String = ""
                Dim Valor06 As String = ""
                Dim Valor07 As String = ""
                Dim Valor08 As String = ""
                Dim Valor09 As String = ""
                Dim Valor10 As String = ""
                Dim Valor11 As String = ""
                Dim Valor12 As String = ""
                Dim Valor13 As String = ""
                Dim Valor14 As String = ""
                Dim Valor15 As String = ""
                Dim Valor16 As String = ""
                Dim Valor17 As String = ""
                Dim Valor18 As String = ""
                Dim Valor19 As String = ""
                Dim Valor20 As String = ""

                ' The paired values follow the pattern Valorn_1 and Valorn_2 for n from 1 to 20,
                ' forty strings in all. Each is written to the box with the same suffix, for
                ' example Valor7_2 to TxtV7_2.
                Dim Valor1_1 As String = ""
                Dim Valor1_2 As String = ""
                Dim Valor2_1 As String = ""
                Dim Valor2_2 As String = ""
                Dim Valor3_1 As String = ""
                Dim Valor3_2 As String = ""
                Dim Valor4_1 As String = ""
                Dim Valor4_2 As String = ""
                Dim Valor5_1 As String = ""
                Dim Valor5_2 As String = ""
                Dim Valor6_1 As String = ""
                Dim Valor6_2 As String = ""
                Dim Valor7_1 As String = ""
                Dim Valor7_2 As String = ""
                Dim Valor8_1 As String = ""
                Dim Valor8_2 As String = ""
                Dim Valor9_1 As String = ""
                Dim Valor9_2 As String = ""
                Dim Valor10_1 As String = ""
                Dim Valor10_2 As String = ""
                Dim Valor11_1 As String = ""
                Dim Valor11_2 As String = ""
                Dim Valor12_1 As String = ""
                Dim Valor12_2 As String = ""
                Dim Valor13_1 As String = ""
                Dim Valor13_2 As String = ""
                Dim Valor14_1 As String = ""
                Dim Valor14_2 As String = ""
                Dim Valor15_1 As String = ""
                Dim Valor15_2 As String = ""
                Dim Valor16_1 As String = ""
                Dim Valor16_2 As String = ""
                Dim Valor17_1 As String = ""
                Dim Valor17_2 As String = ""
                Dim Valor18_1 As String = ""
                Dim Valor18_2 As String = ""
                Dim Valor19_1 As String = ""
                Dim Valor19_2 As String = ""
                Dim Valor20_1 As String = ""
                Dim Valor20_2 As String = ""

                Dim Enviar As Boolean
                ' The table name is joined into the SQL text instead of being passed as a
                ' parameter, because SQL Server does not accept parameters for object names. Only
                ' the fixed literal NUTRIENTES ever reaches it here.
                Dim Tabela As String = "NUTRIENTES"
                ' Initial Catalog and database both name the catalog and the later keyword wins,
                ' so the query runs in BaseDados, not master. Pooling=False makes every Open a new
                ' physical connection, and this handler opens one each time a cell is entered.
                Using connection As New SqlConnection With {
                    .ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                }
                    ' If the SQLEXPRESS instance or the BaseDados catalog cannot be reached, Open
                    ' throws. The message box then shows the error and the boxes keep the record
                    ' that was on screen before.
                    connection.Open()
                    ' NUMERO is matched only within the current company's rows. WITH(NOLOCK) reads
                    ' without shared locks, so a row being changed by another session can show
                    ' uncommitted values.
                    Dim sql As String = "SELECT * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa().ToString() & " AND NUMERO = @Numero"
                    ' The command runs on the connection opened above. While the reader it returns
                    ' stays open, that connection is busy, so no second command can run on it
                    ' until the reader is closed at the end of the Using block.
                    Dim command As New SqlCommand(sql, connection)
                    ' The grid cell is looked up by the translated "Código" name, which must match the
                    ' alias FilterData gives NUMERO. If the two ever differ, the lookup fails and the
                    ' error ends in the message box below.
                    command.Parameters.AddWithValue("@Numero", DGVNutrientes.CurrentRow.Cells(ClsIdioma.Traducoes("Código")).Value)
                    ' The reader is forward-only and its columns are read by name below. If a
                    ' column in NUTRIENTES is renamed or dropped, the indexer throws
                    ' IndexOutOfRangeException, and that also ends in the message box.
                    Dim reader As SqlDataReader = command.ExecuteReader
                    ' With no matching row every variable keeps its initial value, so the form shows
                    ' "0" as the code, blank texts and an unchecked flag instead of clearing the code
                    ' box.
                    If reader.HasRows Then
                        ' Only the first row is read. The query has no ORDER BY, so if NUMERO were
                        ' repeated within one company, the row shown would be whichever one the
                        ' server returns first.
                        reader.Read()

                        ' Numero, these four descriptions and Enviar are read with no DBNull check, so
                        ' those columns must not be NULL; a NULL there raises a cast error that ends
                        ' in the message box.
                        Numero = reader("Numero")
                        Designacao = reader("Designacao")
                        Designacao2 = reader("Designacao2")
                        ' The third and fourth descriptions come from the Mod_a and Mod_b columns,
                        ' not from columns named after the variables. They end up in TxtDescricao3
                        ' and TxtDescricao4.
                        Designacao3 = reader("Mod_a")
                        Designacao4 = reader("Mod_b")

                        ' Txt0 to Txt19 fill Valor01 to Valor20, one index higher than the column,
                        ' e.g. Txt9 goes to Valor10 and TxtV10. A NULL becomes an empty box.
                        If Not IsDBNull(reader("Txt0")) Then
                            ' Each block copies the column when it holds a value and an empty
                            ' string when it is NULL, so no box ever receives a DBNull. The Else
                            ' branches only restate the initial empty value, so they can be
                            ' removed without changing the result.
                            Valor01 = reader("Txt0")
                        Else
                            Valor01 = ""
                        End If

                        If Not IsDBNull(reader("Txt1")) Then
                            Valor02 = reader("Txt1")
                        Else
                            Valor02 = ""
                        End If

                        If Not IsDBNull(reader("Txt2")) Then
                            Valor03 = reader("Txt2")
                        Else
                            Valor03 = ""
                        End If

                        If Not IsDBNull(reader("Txt3")) Then
                            Valor04 = reader("Txt3")
                        Else
                            Valor04 = ""
                        End If

                        If Not IsDBNull(reader("Txt4")) Then
                            Valor05 = reader("Txt4")
                        Else
                            Valor05 = ""
                        End If

                        If Not IsDBNull(reader("Txt5")) Then
                            Valor06 = reader("Txt5")
                        Else
                            Valor06 = ""
                        End If

                        If Not IsDBNull(reader("Txt6")) Then
                            Valor07 = reader("Txt6")
                        Else
                            Valor07 = ""
                        End If

                        If Not IsDBNull(reader("Txt7")) Then
                            Valor08 = reader("Txt7")
                        Else
                            Valor08 = ""
                        End If

                        If Not IsDBNull(reader("Txt8")) Then
                            Valor09 = reader("Txt8")
                        Else
                            Valor09 = ""
                        End If

                        If Not IsDBNull(reader("Txt9")) Then
                            Valor10 = reader("Txt9")
                        Else
                            Valor10 = ""
                        End If

                        ' From here the Txt column number has two digits while the Valor index
                        ' stays one ahead. Txt10 fills Valor11, and Txt19 fills Valor20, the last
                        ' of the single boxes.
                        If Not IsDBNull(reader("Txt10")) Then
                            Valor11 = reader("Txt10")
                        Else
                            Valor11 = ""
                        End If

                        If Not IsDBNull(reader("Txt11")) Then
                            Valor12 = reader("Txt11")
                        Else
                            Valor12 = ""
                        End If

                        If Not IsDBNull(reader("Txt12")) Then
                            Valor13 = reader("Txt12")
                        Else
                            Valor13 = ""
                        End If

                        If Not IsDBNull(reader("Txt13")) Then
                            Valor14 = reader("Txt13")
                        Else
                            Valor14 = ""
                        End If

                        If Not IsDBNull(reader("Txt14")) Then
                            Valor15 = reader("Txt14")
                        Else
                            Valor15 = ""
                        End If

                        If Not IsDBNull(reader("Txt15")) Then
                            Valor16 = reader("Txt15")
                        Else
                            Valor16 = ""
                        End If

                        If Not IsDBNull(reader("Txt16")) Then
                            Valor17 = reader("Txt16")
                        Else
                            Valor17 = ""
                        End If

                        If Not IsDBNull(reader("Txt17")) Then
                            Valor18 = reader("Txt17")
                        Else
                            Valor18 = ""
                        End If

                        If Not IsDBNull(reader("Txt18")) Then
                            Valor19 = reader("Txt18")
                        Else
                            Valor19 = ""
                        End If

                        If Not IsDBNull(reader("Txt19")) Then
                            Valor20 = reader("Txt19")
                        Else
                            Valor20 = ""
                        End If

                        ' Val_a0 to Val_a19 fill pairs 1 to 10: columns 2k-2 and 2k-1 give pair k,
                        ' e.g. Val_a6 and Val_a7 go to Valor4_1 and Valor4_2.
                        If Not IsDBNull(reader("Val_a0")) Then
                            ' An even Val_a number always goes to the _1 box and the next odd
                            ' number to the _2 box of the same pair. That is how Val_a0 and Val_a1
                            ' together make pair 1.
                            Valor1_1 = reader("Val_a0")
                        Else
                            Valor1_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a1")) Then
                            Valor1_2 = reader("Val_a1")
                        Else
                            Valor1_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a2")) Then
                            Valor2_1 = reader("Val_a2")
                        Else
                            Valor2_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a3")) Then
                            Valor2_2 = reader("Val_a3")
                        Else
                            Valor2_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a4")) Then
                            Valor3_1 = reader("Val_a4")
                        Else
                            Valor3_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a5")) Then
                            Valor3_2 = reader("Val_a5")
                        Else
                            Valor3_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a6")) Then
                            Valor4_1 = reader("Val_a6")
                        Else
                            Valor4_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a7")) Then
                            Valor4_2 = reader("Val_a7")
                        Else
                            Valor4_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a8")) Then
                            Valor5_1 = reader("Val_a8")
                        Else
                            Valor5_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a9")) Then
                            Valor5_2 = reader("Val_a9")
                        Else
                            Valor5_2 = ""
                        End If

                        ' Val_a10 and Val_a11 form pair 6. By the rule above, 2 × 6 − 2 = 10 and 2
                        ' × 6 − 1 = 11.
                        If Not IsDBNull(reader("Val_a10")) Then
                            Valor6_1 = reader("Val_a10")
                        Else
                            Valor6_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a11")) Then
                            Valor6_2 = reader("Val_a11")
                        Else
                            Valor6_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a12")) Then
                            Valor7_1 = reader("Val_a12")
                        Else
                            Valor7_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a13")) Then
                            Valor7_2 = reader("Val_a13")
                        Else
                            Valor7_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a14")) Then
                            Valor8_1 = reader("Val_a14")
                        Else
                            Valor8_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a15")) Then
                            Valor8_2 = reader("Val_a15")
                        Else
                            Valor8_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a16")) Then
                            Valor9_1 = reader("Val_a16")
                        Else
                            Valor9_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a17")) Then
                            Valor9_2 = reader("Val_a17")
                        Else
                            Valor9_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_a18")) Then
                            Valor10_1 = reader("Val_a18")
                        Else
                            Valor10_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_a19")) Then
                            ' Val_a19 is the last of the a columns and closes pair 10. The b
                            ' columns take over at pair 11.
                            Valor10_2 = reader("Val_a19")
                        Else
                            Valor10_2 = ""
                        End If

                        ' Val_b0 to Val_b19 continue with pairs 11 to 20, so Val_bn belongs to pair 11
                        ' + n \ 2, e.g. Val_b4 and Val_b5 go to Valor13_1 and Valor13_2.
                        If Not IsDBNull(reader("Val_b0")) Then
                            Valor11_1 = reader("Val_b0")
                        Else
                            Valor11_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b1")) Then
                            Valor11_2 = reader("Val_b1")
                        Else
                            Valor11_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b2")) Then
                            Valor12_1 = reader("Val_b2")
                        Else
                            Valor12_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b3")) Then
                            Valor12_2 = reader("Val_b3")
                        Else
                            Valor12_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b4")) Then
                            Valor13_1 = reader("Val_b4")
                        Else
                            Valor13_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b5")) Then
                            Valor13_2 = reader("Val_b5")
                        Else
                            Valor13_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b6")) Then
                            Valor14_1 = reader("Val_b6")
                        Else
                            Valor14_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b7")) Then
                            Valor14_2 = reader("Val_b7")
                        Else
                            Valor14_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b8")) Then
                            Valor15_1 = reader("Val_b8")
                        Else
                            Valor15_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b9")) Then
                            Valor15_2 = reader("Val_b9")
                        Else
                            Valor15_2 = ""
                        End If

                        ' Val_b10 and Val_b11 both go to pair 16, because 11 + 10 \ 2 = 16 and 11
                        ' + 11 \ 2 = 16. The even one fills Valor16_1 and the odd one fills
                        ' Valor16_2.
                        If Not IsDBNull(reader("Val_b10")) Then
                            Valor16_1 = reader("Val_b10")
                        Else
                            Valor16_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b11")) Then
                            Valor16_2 = reader("Val_b11")
                        Else
                            Valor16_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b12")) Then
                            Valor17_1 = reader("Val_b12")
                        Else
                            Valor17_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b13")) Then
                            Valor17_2 = reader("Val_b13")
                        Else
                            Valor17_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b14")) Then
                            Valor18_1 = reader("Val_b14")
                        Else
                            Valor18_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b15")) Then
                            Valor18_2 = reader("Val_b15")
                        Else
                            Valor18_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b16")) Then
                            Valor19_1 = reader("Val_b16")
                        Else
                            Valor19_1 = ""
                        End If

                        If Not IsDBNull(reader("Val_b17")) Then
                            Valor19_2 = reader("Val_b17")
                        Else
                            Valor19_2 = ""
                        End If

                        If Not IsDBNull(reader("Val_b18")) Then
                            Valor20_1 = reader("Val_b18")
                        Else
                            Valor20_1 = ""
                        End If

                        ' Val_b19 is the last of the forty paired columns. 11 + 19 \ 2 = 20, and
                        ' an odd n gives the _2 box, so it fills Valor20_2 and then TxtV20_2.
                        If Not IsDBNull(reader("Val_b19")) Then
                            Valor20_2 = reader("Val_b19")
                        Else
                            Valor20_2 = ""
                        End If

                        ' The column value converts to Boolean on assignment. For a bit column, 1
                        ' gives True and 0 gives False, and that result drives ChkEnviar below.
                        Enviar = reader("Enviar")
                    End If
                    ' Closing the connection also closes the reader opened on it.
                    connection.Close()
                End Using

                ' The text boxes are written only after the read has finished, so an exception
                ' while reading leaves the previous nutrient's values on screen.
                TxtCodigo.Text = Numero
                ' The descriptions go to the boxes in the order Designacao, Designacao2, Mod_a and
                ' Mod_b. The save path has to keep that same mapping for a record to round-trip
                ' unchanged.
                TxtDescricao1.Text = Designacao
                TxtDescricao2.Text = Designacao2
                TxtDescricao3.Text = Designacao3
                TxtDescricao4.Text = Designacao4

                ' The single values are written in TxtV1 to TxtV20 order. Each box receives column
                ' Txt(n−1), so TxtV1 shows Txt0 and TxtV20 shows Txt19.
                TxtV1.Text = Valor01
                TxtV2.Text = Valor02
                TxtV3.Text = Valor03
                TxtV4.Text = Valor04
                TxtV5.Text = Valor05
                TxtV6.Text = Valor06
                TxtV7.Text = Valor07
                TxtV8.Text = Valor08
                TxtV9.Text = Valor09
                TxtV10.Text = Valor10
                TxtV11.Text = Valor11
                TxtV12.Text = Valor12
                TxtV13.Text = Valor13
                TxtV14.Text = Valor14
                TxtV15.Text = Valor15
                TxtV16.Text = Valor16
                TxtV17.Text = Valor17
                TxtV18.Text = Valor18
                TxtV19.Text = Valor19
                TxtV20.Text = Valor20

                ' Pairs 1 to 10 come from the Val_a columns and pairs 11 to 20 from the Val_b
                ' columns. For example, TxtV11_1 shows Val_b0 and TxtV10_2 shows Val_a19.
                TxtV1_1.Text = Valor1_1
                TxtV1_2.Text = Valor1_2
                TxtV2_1.Text = Valor2_1
                TxtV2_2.Text = Valor2_2
                TxtV3_1.Text = Valor3_1
                TxtV3_2.Text = Valor3_2
                TxtV4_1.Text = Valor4_1
                TxtV4_2.Text = Valor4_2
                TxtV5_1.Text = Valor5_1
                TxtV5_2.Text = Valor5_2
                TxtV6_1.Text = Valor6_1
                TxtV6_2.Text = Valor6_2
                TxtV7_1.Text = Valor7_1
                TxtV7_2.Text = Valor7_2
                TxtV8_1.Text = Valor8_1
                TxtV8_2.Text = Valor8_2
                TxtV9_1.Text = Valor9_1
                TxtV9_2.Text = Valor9_2
                TxtV10_1.Text = Valor10_1
                TxtV10_2.Text = Valor10_2
                TxtV11_1.Text = Valor11_1
                TxtV11_2.Text = Valor11_2
                TxtV12_1.Text = Valor12_1
                TxtV12_2.Text = Valor12_2
                TxtV13_1.Text = Valor13_1
                TxtV13_2.Text = Valor13_2
                TxtV14_1.Text = Valor14_1
                TxtV14_2.Text = Valor14_2
                TxtV15_1.Text = Valor15_1
                TxtV15_2.Text = Valor15_2
                TxtV16_1.Text = Valor16_1
                TxtV16_2.Text = Valor16_2
                TxtV17_1.Text = Valor17_1
                TxtV17_2.Text = Valor17_2
                TxtV18_1.Text = Valor18_1
                TxtV18_2.Text = Valor18_2
                TxtV19_1.Text = Valor19_1
                TxtV19_2.Text = Valor19_2
                TxtV20_1.Text = Valor20_1
                TxtV20_2.Text = Valor20_2
                ' Checked follows Enviar; with no matching row Enviar stays False.
                If Enviar Then
                    ChkEnviar.Checked = True
                Else
                    ChkEnviar.Checked = False
                End If
            Else
                ' The grid is empty, so every field is blanked, unlike the no-match case above,
                ' which shows "0" as the code.
                TxtCodigo.Text = ""
                ' The blanking here mirrors the assignments in the other branch box for box. A box
                ' added to one list must also be added to the other and to PBAdicionar_Click, or
                ' it keeps stale text.
                TxtDescricao1.Text = ""
                TxtDescricao2.Text = ""
                TxtDescricao3.Text = ""
                TxtDescricao4.Text = ""

                TxtV1.Text = ""
                TxtV2.Text = ""
                TxtV3.Text = ""
                TxtV4.Text = ""
                TxtV5.Text = ""
                TxtV6.Text = ""
                TxtV7.Text = ""
                TxtV8.Text = ""
                TxtV9.Text = ""
                TxtV10.Text = ""
                TxtV11.Text = ""
                TxtV12.Text = ""
                TxtV13.Text = ""
                TxtV14.Text = ""
                TxtV15.Text = ""
                TxtV16.Text = ""
                TxtV17.Text = ""
                TxtV18.Text = ""
                TxtV19.Text = ""
                TxtV20.Text = ""

                TxtV1_1.Text = ""
                TxtV1_2.Text = ""
                TxtV2_1.Text = ""
                TxtV2_2.Text = ""
                TxtV3_1.Text = ""
                TxtV3_2.Text = ""
                TxtV4_1.Text = ""
                TxtV4_2.Text = ""
                TxtV5_1.Text = ""
                TxtV5_2.Text = ""
                TxtV6_1.Text = ""
                TxtV6_2.Text = ""
                TxtV7_1.Text = ""
                TxtV7_2.Text = ""
                TxtV8_1.Text = ""
                TxtV8_2.Text = ""
                TxtV9_1.Text = ""
                TxtV9_2.Text = ""
                TxtV10_1.Text = ""
                TxtV10_2.Text = ""
                TxtV11_1.Text = ""
                TxtV11_2.Text = ""
                TxtV12_1.Text = ""
                TxtV12_2.Text = ""
                TxtV13_1.Text = ""
                TxtV13_2.Text = ""
                TxtV14_1.Text = ""
                TxtV14_2.Text = ""
                TxtV15_1.Text = ""
                TxtV15_2.Text = ""
                TxtV16_1.Text = ""
                TxtV16_2.Text = ""
                TxtV17_1.Text = ""
                TxtV17_2.Text = ""
                TxtV18_1.Text = ""
                TxtV18_2.Text = ""
                TxtV19_1.Text = ""
                TxtV19_2.Text = ""
                TxtV20_1.Text = ""
                TxtV20_2.Text = ""
                ' This leaves the check box cleared, the same state PBAdicionar_Click leaves for a
                ' new entry.
                ChkEnviar.Checked = False
            End If
        Catch Messagem As Exception
            ' Any failure in the lookup is shown as an information message and not rethrown, so
            ' the form stays open.
            MsgBox(Messagem.Message, vbInformation)
        End Try
    End Sub

    Private Sub PBApagarProcura_Click(sender As Object, e As EventArgs) Handles PBApagarProcura.Click
        ' Only the search text is cleared here. Listing every nutrient again depends on the
        ' TextChanged handler running FilterData with the empty string.
        TxtProcurar.Text = ""
    End Sub

    ''' <summary>
    ''' Rebinds the grid to the current company's nutrients whose description contains the given
    ''' text, showing only the code and description under translated headers.
    ''' </summary>
    Public Sub FilterData(ByVal ValoraProcurar As String)

        ' The connection string is rebuilt from BaseDados on every call, so a change to BaseDados
        ' takes effect with the next keystroke in the search box.
        Dim connectionString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim SelectCommand As String = ""
        ' These must be the same translations that the double-click and menu reloads use.
        ' CellEnter looks up the code cell by this name, whichever query last bound the grid.
        Dim NomeCodigo As String = ClsIdioma.Traducoes("Código").ToString
        Dim NomeDescricao1 As String = ClsIdioma.Traducoes("Descrição").ToString
        ' Only the fixed table name is joined into the text. The user's search string goes only
        ' through @Procurar.
        Dim Tabela As String = "NUTRIENTES"
        ' The translated names are pasted in as unquoted column aliases, so each translation must
        ' be a valid SQL identifier; a space in one breaks the statement. The code alias is also
        ' the cell name the CellEnter handler reads.
        SelectCommand = "SELECT NUMERO AS " & NomeCodigo & " , DESIGNACAO as " & NomeDescricao1 & " FROM " & Tabela & _
                        " WITH (NOLOCK) WHERE DESIGNACAO like '%' + @Procurar + '%' AND CODEMPRESA = " & NEmpresa().ToString
        Dim connection As SqlConnection = New SqlConnection(connectionString)
        Dim command As SqlCommand = New SqlCommand(SelectCommand, connection)
        ' If turns Nothing into "", and '%' + '' + '%' matches every description, so an empty
        ' search lists all of the company's nutrients. A % or _ typed by the user acts as a LIKE
        ' wildcard.
        command.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        ' The adapter runs the SELECT through the command above and copies every returned row into
        ' the table. The connection is used for that one call only.
        Dim dataadapter As SqlDataAdapter = New SqlDataAdapter(command)
        ' Each call binds a new DataTable, which replaces the previous binding. That table has
        ' only the code and description columns. The double-click toggle reads an Enviar cell by
        ' name, and that cell exists only after one of the three-column reloads.
        Dim datatable As DataTable = New DataTable()
        ' Fill opens the closed connection itself and closes it again when done.
        dataadapter.Fill(datatable)
        ' Unlike the three-column reloads, this bind does not set ReadOnly, SelectionMode or the
        ' border styles. The grid keeps whatever values those properties had before.
        DGVNutrientes.DataSource = datatable
    End Sub

    ''' <summary>
    ''' Runs one query per keystroke; clearing the box through PBApagarProcura also lands here and
    ''' reloads the full list.
    ''' </summary>
    Private Sub TxtProcurar_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurar.TextChanged
        ' The text reaches SQL as a parameter, so a single quote typed in the box is matched
        ' literally and does not end the string. For example, typing O'Brien searches for that
        ' exact text inside DESIGNACAO.
        FilterData(TxtProcurar.Text)
    End Sub

End Class
