Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the store screen to the grid layout, restyles the editing fields, then copies the
    ''' semicolon-separated store codes, names and locations into card labels. The number of cards
    ''' used depends on the count from TotalIPS. A card label is filled only while it is still
    ''' empty, so running this again does not replace text already on the cards.
    ''' </summary>
    Private Sub PBGrelha_Click(sender As Object, e As EventArgs) Handles PBGrelha.Click
        ' A count of zero returns before any control changes, so the current layout stays exactly
        ' as it was. The count is read again further down to decide how many cards to fill.
        If TotalIPS() = 0 Then Exit Sub
        ' After these four lines exactly one picture of each toggle pair is visible: the normal
        ' one for list and the red one for grid.
        PBLista.Visible = True
        ' PBListaRed is hidden while PBLista is shown, so the list toggle shows its normal picture
        ' while the grid is active.
        PBListaRed.Visible = False
        PBGrelha.Visible = False
        PBGrelhaRed.Visible = True
        ' PnlEmpresas is shown here. Which PnlEmp cards inside the grid appear is decided later by
        ' Esconde_Mostra_Empr, from the code labels.
        PnlEmpresas.Visible = True
        ' The three LblC labels are hidden together in the grid layout, and nothing later in this
        ' method shows them again.
        LblCCodigo.Visible = False
        LBLCDescricao.Visible = False
        LblCLocalizacao.Visible = False
        PBDelete.Visible = True
        ' RectangleShape7 is made visible here, but a later assignment in this method hides it
        ' again. That later value is the one left when the click handler returns.
        RectangleShape7.Visible = True
        PictureBox2.Visible = False
        ' The search box and its clear button are hidden together, so no search text can be
        ' entered while this layout is shown.
        TxtProcurar.Visible = False
        PBApagarPesquisa.Visible = False
        ' Placing the main panel at x = -100 puts its leftmost 100 pixels outside its parent's
        ' visible area. Anything laid out in that strip is out of view in this layout.
        pnlPrincipal.Location = New Point(-100, 0)
        ' Both arrows are hidden here. The final Esconde_Mostra_Empr call sets PictureBoxDireita
        ' again from LblCodEmpresa7, while PictureBoxEsquerda is not touched again in this method
        ' and stays hidden.
        PictureBoxDireita.Visible = False
        PictureBoxEsquerda.Visible = False
        VScrollBarL.Visible = False
        ' PBBarra and both PnlEsqDir panels are shown for the grid layout.
        PBBarra.Visible = True
        PnlEsqDir.Visible = True
        PnlEsqDir2.Visible = True
        ' This assignment comes after the earlier True, so RectangleShape7 ends hidden.
        RectangleShape7.Visible = False
        ' LblContador is hidden in the grid layout and is not set again in this method.
        LblContador.Visible = False
        ' LblNovo gets red text here, but the two calls after the RS shapes set it to black text
        ' on a white background, and that later pair is what stays.
        ClsCores.CorTextos_Vermelho(LblNovo)
        ' LblNome gets red text. Unlike LblNovo, no later call in this method changes it.
        ClsCores.CorTextos_Vermelho(LblNome)
        ' LblGravar gets plain black text, while LblCancelar and LblIndicacao below get the
        ' PretoMAX variant from ClsCores.
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblIndicacao)
        ' LblLojasEsq and PnlSuperiorFamilia get a red background. LblLojasEsq then gets white
        ' text on top of it.
        ClsCores.CorFundo_Vermelho(LblLojasEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorTextos_Branco(LblLojasEsq)

        ' Every editing field gets the same WhiteSmoke background. TxtAno is included here even
        ' though no RS shape pair for it appears below.
        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtNomeLoja.BackColor = Color.WhiteSmoke
        TxtAno.BackColor = Color.WhiteSmoke
        TxtLocalizacao.BackColor = Color.WhiteSmoke
        TxtArmazem.BackColor = Color.WhiteSmoke
        TxtIp.BackColor = Color.WhiteSmoke
        TxtResponsavel.BackColor = Color.WhiteSmoke
        TxtTelefone.BackColor = Color.WhiteSmoke
        TxtEmail.BackColor = Color.WhiteSmoke

        ' The shapes ending in 1 are shown and the matching shapes ending in 2 are hidden. Each
        ' field keeps one shape of its pair visible.
        RSCodigo1.Visible = True
        RSNomeLoja1.Visible = True
        RSLocalizacao1.Visible = True
        RSArmazem1.Visible = True

        RSIP1.Visible = True
        RSResponsavel1.Visible = True
        RSTelefone1.Visible = True
        RSEmail1.Visible = True

        ' These must stay the opposite of the set above, or both shapes of a field would show
        ' together.
        RSCodigo2.Visible = False
        RSNomeLoja2.Visible = False
        RSLocalizacao2.Visible = False
        RSArmazem2.Visible = False

        RSIP2.Visible = False
        RSResponsavel2.Visible = False
        RSTelefone2.Visible = False
        RSEmail2.Visible = False
        ' The heading comes from ClsIdioma.Traducoes with the key "Lojas", so its wording follows
        ' the translation lookup and not a fixed literal.
        LblLojasEsq.Text = ClsIdioma.Traducoes("Lojas")
        ' Only one of the two save pictures is left visible: the white one is shown and the red
        ' one is hidden.
        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True
        ' These run after the red text set on LblNovo above, so LblNovo ends as black text on
        ' white.
        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorFundo_Branco(LblNovo)

        ' Ips is a String, so the count is held as text before the Select Case compares it with
        ' "1" to "18".
        Dim Ips As String
        ' TotalIPS is called a second time here and does not reuse the value checked at the top.
        Ips = TotalIPS()
        ' Matching is on exact text. Any value outside "1" to "18", such as "19", matches no case:
        ' no card is filled, and only the Esconde_Mostra_Empr call after End Select runs.
        Select Case Ips
            ' With a count of 1 only the first card is used. Given codes "a;b", card 1 gets a and
            ' b is dropped.
            Case "1"
                ' Esconde_Mostra_Empr runs here before any label is filled and again after End
                ' Select, so a matched count calls it twice.
                Esconde_Mostra_Empr()
                ' Get_CodigoLoja must return a string. Nothing here makes the Split call below
                ' throw a NullReferenceException before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' Splitting on ";" keeps empty pieces, so "a;;b;" yields four items: a, an empty
                ' item, b, and another empty item.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Each item is placed in the first card label, in card order, whose Text is still
                ' empty.
                For Each item As String In sampleArray
                    ' Empty items are skipped without using a card, so a blank in the list never
                    ' leaves a gap between filled cards.
                    If item = "" Then
                        ' Get_Lojas ends every value with ";", so its list splits into one more
                        ' piece than there are rows, and that last empty piece is the one skipped
                        ' here. With no rows the list is "", which splits into a single empty
                        ' piece, so nothing is placed.
                        Continue For
                    Else
                        ' A label that already holds text is never overwritten. If LblCodEmpresa1
                        ' still shows a code from an earlier call, every code in this list is
                        ' ignored.
                        If LblCodEmpresa1.Text = "" Then
                            ' Get_Lojas sends an empty column value as a single space. A space is
                            ' not "", so it is written here like any other code, and
                            ' Esconde_Mostra_Empr then treats the card as filled and shows it.
                            LblCodEmpresa1.Text = item
                        Else

                        End If
                    End If
                Next

                ' Names are read the same way, and each name lands on a card by its position among
                ' the non-empty names only.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Get_NomeLoja runs its own query on the NOMEPOSTO column, sorted by POSTO like
                ' the code query, so the first name comes from the first row in that order.
                Dim sampleArray1() As String = sampleText1.Split(";")
                For Each item In sampleArray1
                    ' This test only catches the trailing empty piece. An empty NOMEPOSTO value
                    ' arrives as " " and passes through to the label.
                    If item = "" Then
                        Continue For
                    Else
                        ' The first name card is LblNomeEmpresa, with no number. Code and location
                        ' labels start at 1.
                        If LblNomeEmpresa.Text = "" Then
                            ' With a count of 1 and names "N1;N2;", N1 is written here. N2 then
                            ' finds the label full, reaches the empty Else and is discarded.
                            LblNomeEmpresa.Text = item
                        Else

                        End If
                    End If
                Next

                ' Locations follow the same rule. Card 1 pairs the first non-empty code, name and
                ' location, each counted within its own list.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations come from a third query, so one click that reaches this case opens
                ' three separate connections, one for each column.
                Dim sampleArray2() As String = sampleText2.Split(";")
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        ' Existing text in LblLocEmpresa1 is kept, and the whole location list is
                        ' then ignored.
                        If LblLocEmpresa1.Text = "" Then
                            ' No line in this case writes LblCodEmpresa7, so the right arrow after
                            ' End Select shows only if that label already held text before this
                            ' click.
                            LblLocEmpresa1.Text = item
                        Else

                        End If
                    End If
                Next

            ' Two cards are used. With codes "a;b;c", card 1 gets a, card 2 gets b, and c is
            ' dropped.
            Case "2"
                ' Called before filling. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card label changes.
                Dim sampleText As String = Get_CodigoLoja()
                ' For two rows coded P1 and P2, Get_Lojas returns "P1;P2;", which splits into P1,
                ' P2 and an empty last piece. The codes fill cards 1 and 2, and the empty piece is
                ' skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' If card 1 still holds text from an earlier call, the first code lands on card 2,
                ' shifting every code one card down.
                For Each item In sampleArray
                    ' Blank items do not count: "a;;b" puts a on card 1 and b on card 2.
                    If item = "" Then
                        Continue For
                    Else
                        ' If TotalIPS reports 2 while the query returns three rows, the third code
                        ' finds both labels full, reaches the empty Else under card 2 and is never
                        ' shown.
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = item
                        Else
                            ' Last label checked for a count of 2. A code arriving when both are
                            ' full is dropped.
                            If LblCodEmpresa2.Text = "" Then
                                ' A row whose POSTO is empty reaches this label as " ". Card 2 is
                                ' then shown by Esconde_Mostra_Empr even though its code looks
                                ' blank.
                                LblCodEmpresa2.Text = item
                            Else

                            End If
                        End If
                    End If
                Next

                ' Names are placed independently of codes. Codes "a;;b" with names "x;y;z" show b
                ' beside y on card 2.
                Dim sampleText1 As String = Get_NomeLoja()
                Dim sampleArray1() As String = sampleText1.Split(";")
                For Each item In sampleArray1
                    ' Only the final empty piece stops here. Names that were empty in the table
                    ' arrive as spaces and still take a card, which keeps names in step with
                    ' codes.
                    If item = "" Then
                        Continue For
                    Else
                        ' LblNomeEmpresa is the first name card. The numbered name labels start at
                        ' 2.
                        If LblNomeEmpresa.Text = "" Then
                            ' Card visibility depends on the code labels alone. A name written
                            ' here is seen only if LblCodEmpresa1 also holds text once the code
                            ' loop has run.
                            LblNomeEmpresa.Text = item
                        Else
                            ' Once both name labels hold text, any further names are ignored.
                            If LblNomeEmpresa2.Text = "" Then
                                ' Labels are not cleared anywhere in this method. A second click
                                ' with a count of 2 finds both name labels filled by the first
                                ' click, so every name falls through and the old names stay.
                                LblNomeEmpresa2.Text = item
                            Else

                            End If
                        End If
                    End If
                Next

                ' The location list uses the same first-empty rule as codes and names.
                Dim sampleText2 As String = Get_LocationLoja()
                Dim sampleArray2() As String = sampleText2.Split(";")
                For Each item In sampleArray2
                    ' A location list of "L1;L2;" gives three pieces. L1 and L2 are placed, and
                    ' only the empty third piece is skipped here.
                    If item = "" Then
                        Continue For
                    Else
                        ' A location is placed only while its label is empty, so text left from an
                        ' earlier call shifts the rest down.
                        If LblLocEmpresa1.Text = "" Then
                            ' A location that was empty in the table arrives as " ", so card 1 can
                            ' show a blank location and still leave the next location for card 2.
                            LblLocEmpresa1.Text = item
                        Else
                            ' The second location card is the last one checked for a count of 2.
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else

                            End If
                        End If
                    End If
                Next

            ' Three cards are used. Codes "a;b;c;d" fill cards 1 to 3 with a, b and c; d is
            ' dropped.
            Case "3"
                ' Runs before the three lists are copied. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' The code list must not be Nothing, or Split throws before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' For a count of 3 and rows coded P1 to P4, the split gives five pieces. P1 to P3
                ' fill cards 1 to 3, P4 reaches the empty Else, and the empty last piece is
                ' skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Every non-empty code fills the lowest-numbered empty code label among the first
                ' three.
                For Each item In sampleArray
                    ' A trailing ";" gives a final empty item, and that item is skipped here.
                    If item = "" Then
                        Continue For
                    Else
                        ' On a second click with the same count, this label and the next two
                        ' already hold the first click's codes, so every code falls through and
                        ' the cards do not change.
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                ' A second code lands here only when LblCodEmpresa1 is already
                                ' filled, either by the first code of this loop or by text left
                                ' from an earlier click.
                                LblCodEmpresa2.Text = item
                            Else
                                ' Card 3 is the last code label checked. With only two non-empty
                                ' codes, it keeps whatever text it had.
                                If LblCodEmpresa3.Text = "" Then
                                    ' If the query returns just two rows for a count of 3, this
                                    ' label is never written. If it was empty, the final
                                    ' Esconde_Mostra_Empr call hides card 3.
                                    LblCodEmpresa3.Text = item
                                Else

                                End If
                            End If
                        End If
                    End If
                Next

                ' Names are counted separately. Card 3 shows the third non-empty name, whatever
                ' the code list held.
                Dim sampleText1 As String = Get_NomeLoja()
                ' The name list is fetched only after every code has been placed, so codes and
                ' names are read from the table at two different moments.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' A blank name shifts every later name up one card, so name and code can end up
                ' side by side from different positions.
                For Each item In sampleArray1
                    If item = "" Then
                        ' Names "N1;N2;N3;" give four pieces after the split. This Continue For is
                        ' reached once, for the empty fourth piece.
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' If LblNomeEmpresa held "X" from an earlier click, N1 goes to
                            ' LblNomeEmpresa2, N2 to LblNomeEmpresa3, and N3 is dropped.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                ' LblNomeEmpresa3 is the last name card for a count of 3. Extra
                                ' names are dropped.
                                If LblNomeEmpresa3.Text = "" Then
                                    ' A third name is placed here even when no third code was
                                    ' written. Card 3 still stays hidden unless LblCodEmpresa3
                                    ' holds text.
                                    LblNomeEmpresa3.Text = item
                                Else

                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations are copied last and follow the same placement as codes.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations are fetched last. Each card's three labels are filled by three
                ' separate loops that do not look at one another.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Card labels above 3 are not touched by this loop, so any earlier text on them
                ' stays.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' With locations "L1; ;L3;", card 1 gets L1, card 2 gets " " and card
                            ' 3 gets L3. The space keeps L3 on card 3.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                ' A fourth non-empty location has no label to go to for this
                                ' count.
                                If LblLocEmpresa3.Text = "" Then
                                    ' Counts up to 6 never write LblCodEmpresa7, so after End
                                    ' Select the right arrow depends only on text that label held
                                    ' before.
                                    LblLocEmpresa3.Text = item
                                Else

                                End If
                            End If
                        End If
                    End If
                Next

            ' Four cards are used. With only two non-empty codes, cards 3 and 4 keep their
            ' previous text.
            Case "4"
                ' Called again after End Select, so it runs twice for this count.
                Esconde_Mostra_Empr()
                ' Get_CodigoLoja returning Nothing makes Split throw before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' Four rows coded P1 to P4 give "P1;P2;P3;P4;", which is five pieces after the
                ' split. The fifth, empty, piece is the only one the blank check removes.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes fill the first four code labels in order, skipping any that already hold
                ' text.
                For Each item In sampleArray
                    ' Empty items between semicolons are skipped, so "a;;;b" still fills only
                    ' cards 1 and 2.
                    If item = "" Then
                        Continue For
                    Else
                        ' If TotalIPS reports 4 but the query finds two rows, labels 3 and 4 are
                        ' never reached and keep whatever they held. If they were empty,
                        ' Esconde_Mostra_Empr hides cards 3 and 4.
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    ' A code lands here only when labels 1 and 2 are already
                                    ' filled, either by this loop or by an earlier click.
                                    LblCodEmpresa3.Text = item
                                Else
                                    ' LblCodEmpresa4 is the last code label checked. A fifth code
                                    ' is dropped.
                                    If LblCodEmpresa4.Text = "" Then
                                        ' A store whose POSTO is empty arrives as " " and can land
                                        ' here. Card 4 is then shown with a code that looks blank.
                                        LblCodEmpresa4.Text = item
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for four cards. The first target is LblNomeEmpresa, then LblNomeEmpresa2
                ' to LblNomeEmpresa4.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names are read in a new query started only after the code loop has finished.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Each non-empty name goes into the first empty name label, so existing text
                ' pushes later names down.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' Given names "N1;N2;N3;N4;N5;" for a count of 4, N1 to N4 fill the
                            ' four name labels, and N5 reaches the empty Else below
                            ' LblNomeEmpresa4.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    ' A name written here appears on screen only if LblCodEmpresa3
                                    ' was filled too, because cards are shown from their code
                                    ' labels.
                                    LblNomeEmpresa3.Text = item
                                Else
                                    ' Names beyond the fourth are dropped without an error.
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for four cards, placed by position among the non-empty locations.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Location pieces are placed independently of the codes, so equal counts of rows
                ' across the three queries keep each card's labels from the same row position.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' If location label 2 already holds text, the second location goes to card 3 and
                ' the fourth is dropped.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' When the location list has fewer non-empty pieces than the code
                            ' list, the last cards show a code with no location, or a location
                            ' left from an earlier click.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    ' Last location label checked for a count of 4.
                                    If LblLocEmpresa4.Text = "" Then
                                        ' A count of 4 never writes LblCodEmpresa7, so this case
                                        ' cannot turn on the right arrow.
                                        LblLocEmpresa4.Text = item
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Five cards are used. Codes "a;b;c;d;e;f" fill cards 1 to 5 with a to e; f is
            ' dropped.
            Case "5"
                ' Called before filling. The same call after End Select runs again.
                Esconde_Mostra_Empr()
                ' The code list must not be Nothing, or Split throws and no card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' A count of 5 with three rows, "P1;P2;P3;", fills cards 1 to 3. Labels 4 and 5
                ' are not written, and their cards are hidden unless they already held text.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Placement is by first empty label, not by position in the list, so blank items
                ' and existing text both shift codes.
                For Each item In sampleArray
                    ' A list of only separators, such as ";;;", fills no code card.
                    If item = "" Then
                        ' A list made only of separators, such as the "" returned for zero rows,
                        ' reaches this skip for every piece.
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' If LblCodEmpresa1 already holds text, the first code moves to card
                            ' 2, and a fifth code has no label left once card 5 is taken.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    ' The third non-empty code reaches this label after two Else
                                    ' branches, one for each of labels 1 and 2.
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        ' LblCodEmpresa5 is the last code label checked for this
                                        ' count.
                                        If LblCodEmpresa5.Text = "" Then
                                            ' When a sixth row is returned for a count of 5, its
                                            ' code reaches the empty Else below and is lost, and
                                            ' card 6 stays as it was.
                                            LblCodEmpresa5.Text = item
                                        Else

                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names are matched to cards only through their order. Card 5 shows the fifth
                ' non-empty name.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for this count are split the same way as codes, so a table with N empty
                ' names still yields N space pieces plus one trailing empty piece.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Name labels already holding text are left alone, and the next empty one takes
                ' the name.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' Names are placed in list order. The name from the first row, in
                            ' POSTO order, goes to LblNomeEmpresa when that label is empty.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        ' A fourth name lands here after labels 1 to 3 are already
                                        ' filled, whether by this loop or by earlier text.
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        ' A sixth non-empty name has nowhere to go for a count of
                                        ' 5.
                                        If LblNomeEmpresa5.Text = "" Then
                                            ' A name written to LblNomeEmpresa5 is seen only if
                                            ' LblCodEmpresa5 also holds text, since
                                            ' Esconde_Mostra_Empr reads code labels alone.
                                            LblNomeEmpresa5.Text = item
                                        Else

                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations use the same rule, so card 5 pairs the fifth non-empty code, name and
                ' location.
                Dim sampleText2 As String = Get_LocationLoja()
                ' This is the third of three round trips for a count of 5, each calling Get_Lojas
                ' with a different column.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Labels above 5 are untouched by this loop and keep any earlier text.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' With locations "L1;L2;" and a count of 5, L1 and L2 fill cards 1 and
                            ' 2, and location labels 3 to 5 keep their old text.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        ' A fourth location lands here only when location labels 1
                                        ' to 3 are already filled.
                                        LblLocEmpresa4.Text = item
                                    Else
                                        ' Last location label checked for a count of 5.
                                        If LblLocEmpresa5.Text = "" Then
                                            ' For this count the right arrow after End Select
                                            ' again depends only on earlier text in
                                            ' LblCodEmpresa7.
                                            LblLocEmpresa5.Text = item
                                        Else

                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Six cards are used. Four non-empty codes fill cards 1 to 4, and cards 5 and 6 keep
            ' their text.
            Case "6"
                ' Called here before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card changes.
                Dim sampleText As String = Get_CodigoLoja()
                ' Six rows coded P1 to P6 split into seven pieces. Six codes fill cards 1 to 6,
                ' and the empty seventh piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Each code goes to the lowest-numbered empty label among cards 1 to 6.
                For Each item In sampleArray
                    ' Empty pieces from doubled or trailing semicolons are skipped and use no
                    ' card.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' Existing text on any of the six code labels is passed over, so codes
                            ' shift toward higher cards, and the ones pushed past card 6 are
                            ' dropped.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            ' With five rows for a count of 6, card 5 gets the
                                            ' last code here and label 6 is not written.
                                            LblCodEmpresa5.Text = item
                                        Else
                                            ' LblCodEmpresa6 is the last code label checked. Codes
                                            ' after the sixth are dropped.
                                            If LblCodEmpresa6.Text = "" Then
                                                ' Card 6 is the last card a count of 6 fills. With
                                                ' no write to LblCodEmpresa7, the right arrow shows
                                                ' only if that label held text before this click.
                                                LblCodEmpresa6.Text = item
                                            Else

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names are placed independently of codes. A blank name in position 2 moves the
                ' third name onto card 2.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Name pieces come from their own query, so if a row was added between the code
                ' query and this one, names can run one card ahead of or behind the codes.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Existing text on any of the six name labels is kept, and the name moves to the
                ' next empty one.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' The first non-empty name goes here, and the first name label carries
                            ' no number.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            ' Last name label checked for a count of 6.
                                            If LblNomeEmpresa6.Text = "" Then
                                                ' A sixth name lands here. A seventh is discarded by
                                                ' the empty Else that follows.
                                                LblNomeEmpresa6.Text = item
                                            Else

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for six cards, each placed on the first empty location label.
                Dim sampleText2 As String = Get_LocationLoja()
                ' For a count of 6 the location loop runs through at most six labels before an
                ' item is discarded.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' With eight non-empty locations, cards 1 to 6 get the first six and the last two
                ' are dropped.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' A location holding only " " still fills this label and pushes the
                            ' next location to card 2.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            ' LblLocEmpresa6 is the last location label checked
                                            ' for this count.
                                            If LblLocEmpresa6.Text = "" Then
                                                ' Whether card 6 is shown depends on LblCodEmpresa6,
                                                ' not on the location written here.
                                                LblLocEmpresa6.Text = item
                                            Else

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Seven cards are used. Codes "a;;b;c;d;e;f;g" fill cards 1 to 7 with a to g, because
            ' the blank is skipped.
            Case "7"
                ' Called before the lists are copied. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' The code list must be a string. Nothing throws at Split.
                Dim sampleText As String = Get_CodigoLoja()
                ' With seven rows, the split gives eight pieces, and the last, empty, one is
                ' skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the first empty label among the seven, so a card still holding
                ' text is passed over.
                For Each item In sampleArray
                    ' Skipping blanks here means code positions can drift from name positions when
                    ' only one list has a blank.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' On a repeat click every code label filled by the first click keeps
                            ' its text, so with a count of 7 the new codes all fall through to the
                            ' empty Else.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                ' A sixth code lands here after five Else branches
                                                ' have found labels 1 to 5 filled.
                                                LblCodEmpresa6.Text = item
                                            Else
                                                ' LblCodEmpresa7 is the last code label checked. An
                                                ' eighth code is dropped.
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' Writing this label is what lets the final
                                                    ' Esconde_Mostra_Empr call show PictureBoxDireita.
                                                    ' With rows P1 to P7, P7 lands here and the right
                                                    ' arrow appears.
                                                    LblCodEmpresa7.Text = item
                                                Else

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for seven cards, starting at LblNomeEmpresa without a number.
                Dim sampleText1 As String = Get_NomeLoja()
                ' The name list for seven cards comes from a new query and is not checked against
                ' how many codes were placed.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Name labels that already hold text are never overwritten here.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' A name that was empty in the table still fills this label as " ",
                            ' and the next real name goes to LblNomeEmpresa2.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                ' Names past the seventh are dropped for this count.
                                                If LblNomeEmpresa7.Text = "" Then
                                                    ' Card 7 is shown only when LblCodEmpresa7 is
                                                    ' filled, so a seventh name can sit here on a hidden
                                                    ' card if the code list was shorter.
                                                    LblNomeEmpresa7.Text = item
                                                Else

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for seven cards, placed by order among the non-empty locations.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations are split the same way. A list "L1;L2;L3;" leaves location labels 4 to
                ' 7 as they were.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' A location list shorter than seven leaves the remaining location labels as they
                ' were.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' The first non-empty location goes to card 1 unless that label
                            ' already holds text.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                ' Last location label checked for a count of 7.
                                                If LblLocEmpresa7.Text = "" Then
                                                    ' A seventh location lands here only after six
                                                    ' others, or earlier text, have filled labels 1 to
                                                    ' 6.
                                                    LblLocEmpresa7.Text = item
                                                Else

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Eight cards are used. Ten non-empty codes fill cards 1 to 8; the ninth and tenth are
            ' dropped.
            Case "8"
                ' Runs before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any label is touched.
                Dim sampleText As String = Get_CodigoLoja()
                ' Eight rows give nine pieces after the split. Eight codes are placed, and the
                ' empty ninth piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Each code takes the first empty code label among eight, in card order.
                For Each item In sampleArray
                    ' Blank items are skipped, so ";a;b" puts a on card 1, not card 2.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' A count of 8 with only seven rows leaves LblCodEmpresa8 unwritten,
                            ' and card 8 is hidden if that label was empty.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code lands here, and because this
                                                    ' label is filled, the final Esconde_Mostra_Empr
                                                    ' call shows the right arrow.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    ' LblCodEmpresa8 is the last code label checked for
                                                    ' this count.
                                                    If LblCodEmpresa8.Text = "" Then
                                                        ' With nine rows for a count of 8, the ninth code
                                                        ' reaches the empty Else below and is never
                                                        ' displayed.
                                                        LblCodEmpresa8.Text = item
                                                    Else

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for eight cards. A name list with a blank the code list lacks shifts names
                ' against codes.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for eight cards come from a separate Get_Lojas call with the NOMEPOSTO
                ' column.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Each name fills the first empty name label, so text left from before pushes
                ' names down.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' Names are placed in the row order of the POSTO sort, so the name on
                            ' card 1 is read from the row with the lowest store code.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    ' Names past the eighth are dropped.
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        ' A name here is seen only when LblCodEmpresa8 holds
                                                        ' text, because cards are shown from code labels.
                                                        LblNomeEmpresa8.Text = item
                                                    Else

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for eight cards follow the same first-empty placement.
                Dim sampleText2 As String = Get_LocationLoja()
                ' This location query is the third Get_Lojas call for a count of 8.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Location labels above 8 are not touched for this count.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' When LblLocEmpresa1 already holds text from an earlier click, the
                            ' first new location goes to card 2 and the eighth is dropped.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    ' LblLocEmpresa8 is the last location label checked.
                                                    ' Extra locations are dropped.
                                                    If LblLocEmpresa8.Text = "" Then
                                                        ' Once location labels 1 to 8 all hold text, each
                                                        ' further location goes to the empty Else and is
                                                        ' discarded.
                                                        LblLocEmpresa8.Text = item
                                                    Else

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Nine cards are used. Codes "a;b;c" fill cards 1 to 3, and cards 4 to 9 keep their
            ' text.
            Case "9"
                ' Called before filling. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' The code list must not be Nothing, or Split throws.
                Dim sampleText As String = Get_CodigoLoja()
                ' Nine rows coded P1 to P9 split into ten pieces. P1 to P9 fill cards 1 to 9, and
                ' the empty tenth piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes are placed in the first empty label among nine, so existing text shifts
                ' every later code.
                For Each item In sampleArray
                    ' Empty pieces are skipped, including one produced by a leading ";".
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' If TotalIPS reports 9 but the query returns twelve rows, codes 10 to
                            ' 12 reach the empty Else after card 9 and are not shown.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code goes here, and this label decides
                                                    ' whether the right arrow appears after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        ' LblCodEmpresa9 is the last code label checked. A
                                                        ' tenth code is dropped.
                                                        If LblCodEmpresa9.Text = "" Then
                                                            ' A ninth code needs eight filled labels above it
                                                            ' before it reaches this one.
                                                            LblCodEmpresa9.Text = item
                                                        Else

                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for nine cards. Only non-empty names count toward card positions.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for a count of 9 are split into pieces the same way as codes, with one
                ' trailing empty piece.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' A name label that already holds text is kept, and the next empty one takes the
                ' name.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' A repeat click with a count of 9 finds all nine name labels filled
                            ' from the first click, and no name changes.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        ' Names past the ninth are dropped for this count.
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            ' A ninth name lands here only after LblNomeEmpresa
                                                            ' to LblNomeEmpresa8 are filled.
                                                            LblNomeEmpresa9.Text = item
                                                        Else

                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for nine cards, placed by order among non-empty locations.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for nine cards come from the LOCALIZACAO column, sorted by POSTO in
                ' their own query.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' With twelve non-empty locations, cards 1 to 9 get the first nine and three are
                ' dropped.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' A location that was empty in the table becomes " " and fills this
                            ' label like any other value.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        ' Last location label checked for a count of 9.
                                                        If LblLocEmpresa9.Text = "" Then
                                                            ' This location appears only if card 9 is shown,
                                                            ' which depends on LblCodEmpresa9.
                                                            LblLocEmpresa9.Text = item
                                                        Else

                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Ten cards are used. Each list fills at most ten labels, and anything after the tenth
            ' non-empty item is dropped.
            Case "10"
                ' Called before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' For a count of 10, rows coded P1 to P10 give eleven pieces. Ten codes are
                ' placed, and the empty eleventh piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the lowest-numbered empty label among cards 1 to 10.
                For Each item In sampleArray
                    ' Blanks do not use a card: "a;;;;b" fills cards 1 and 2.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' Earlier text on LblCodEmpresa1 pushes P1 to card 2 and leaves P10
                            ' with no label, so it is dropped.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' Filling this seventh label turns on the right
                                                    ' arrow when Esconde_Mostra_Empr runs after End
                                                    ' Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            ' LblCodEmpresa10 is the last code label checked for
                                                            ' this count.
                                                            If LblCodEmpresa10.Text = "" Then
                                                                ' If only nine rows come back, this label is not
                                                                ' written, and card 10 is hidden unless it already
                                                                ' held text.
                                                                LblCodEmpresa10.Text = item
                                                            Else

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for ten cards, counted separately from codes.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for ten cards, counted among the non-empty pieces only.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' If LblNomeEmpresa already holds text, the first name goes to LblNomeEmpresa2 and
                ' the rest shift down.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' A name list with a space where a name was empty still gives ten
                            ' pieces for ten rows, so names stay aligned with codes.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            ' Names past the tenth are dropped.
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                ' An eleventh non-empty name reaches the empty Else
                                                                ' after this label and is discarded.
                                                                LblNomeEmpresa10.Text = item
                                                            Else

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for ten cards follow the same placement as codes and names.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for ten cards come from the third Get_Lojas call for this click.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Each location fills the first empty location label, skipping labels that hold
                ' text.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' With locations "L1;L2;L3;", only labels 1 to 3 change here, and
                            ' labels 4 to 10 keep their text.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            ' LblLocEmpresa10 is the last location label checked
                                                            ' for this count.
                                                            If LblLocEmpresa10.Text = "" Then
                                                                ' A tenth location lands here only when location
                                                                ' labels 1 to 9 are already filled.
                                                                LblLocEmpresa10.Text = item
                                                            Else

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Eleven cards are used. Eleven non-empty codes fill every code card; a twelfth is
            ' dropped.
            Case "11"
                ' Runs here and again after End Select.
                Esconde_Mostra_Empr()
                ' The code list must be a string. Nothing throws at Split.
                Dim sampleText As String = Get_CodigoLoja()
                ' Eleven rows split into twelve pieces, and the twelfth, empty, piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Placement is by first empty label among eleven, in card order.
                For Each item In sampleArray
                    ' Empty pieces are skipped, so they never take a card.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' The count from TotalIPS and the number of rows returned are not
                            ' compared. With a count of 11 and eight rows, labels 9 to 11 are not
                            ' written.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code is written here, and that label
                                                    ' drives the right arrow set after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                ' LblCodEmpresa11 is the last code label checked for
                                                                ' this count.
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    ' An eleventh code lands here after ten Else
                                                                    ' branches. A twelfth is discarded by the empty Else
                                                                    ' that follows.
                                                                    LblCodEmpresa11.Text = item
                                                                Else

                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for eleven cards. Card k shows the k-th non-empty name, whatever the code
                ' list held.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for eleven cards come from their own query on NOMEPOSTO.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Name labels holding text from before are passed over, not replaced.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' If the name query returns the rows in the same order as the code
                            ' query, card 1's name and code come from the same row.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                ' Names past the eleventh are dropped.
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    ' A name written here stays on a hidden card unless
                                                                    ' LblCodEmpresa11 is also filled.
                                                                    LblNomeEmpresa11.Text = item
                                                                Else

                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for eleven cards, placed by order among non-empty locations.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for eleven cards follow the same split: one piece per row plus a
                ' trailing empty piece.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Location labels above 11 are not touched for this count.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' A second click leaves this label as the first click filled it,
                            ' because only empty labels are written.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                ' Last location label checked for a count of 11.
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    ' An eleventh location lands here, and a twelfth
                                                                    ' reaches the empty Else below.
                                                                    LblLocEmpresa11.Text = item
                                                                Else

                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Twelve cards are used. Codes "a;b;c;d;e" fill cards 1 to 5, and cards 6 to 12 keep
            ' their text.
            Case "12"
                ' Called before filling. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card changes.
                Dim sampleText As String = Get_CodigoLoja()
                ' Twelve rows coded P1 to P12 give thirteen pieces. P1 to P12 fill cards 1 to 12,
                ' and the empty last piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the first empty label among twelve, so existing text shifts later
                ' codes.
                For Each item In sampleArray
                    ' Skipped blanks can put codes and names on different cards when only one list
                    ' has them.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' If LblCodEmpresa1 and LblCodEmpresa2 hold text from an earlier
                            ' click, P1 lands on card 3 and P11 and P12 are dropped.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code fills this label, and that is
                                                    ' what turns the right arrow on after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    ' LblCodEmpresa12 is the last code label checked. A
                                                                    ' thirteenth code is dropped.
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        ' A row with an empty POSTO still uses a card here,
                                                                        ' as " ", so twelve rows fill twelve labels even
                                                                        ' when one code is blank.
                                                                        LblCodEmpresa12.Text = item
                                                                    Else

                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for twelve cards, starting with LblNomeEmpresa.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for twelve cards are read after every code is placed.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Each name fills the first empty name label, so a label already holding text is
                ' passed over.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' With names " ;N2;", card 1 gets a space and N2 goes to card 2,
                            ' matching a row with no name.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    ' Names past the twelfth are dropped for this count.
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        ' When all twelve name labels are full, a further
                                                                        ' name reaches the empty Else and is discarded.
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else

                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for twelve cards use the same first-empty rule.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for twelve cards come from a third separate query.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' With fewer than twelve non-empty locations, the remaining location labels stay
                ' as they were.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' Placement is by the first empty label, so earlier text on location
                            ' label 1 moves every location one card down.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    ' LblLocEmpresa12 is the last location label
                                                                    ' checked.
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        ' A twelfth location lands here only when labels 1
                                                                        ' to 11 are already filled.
                                                                        LblLocEmpresa12.Text = item
                                                                    Else

                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Thirteen cards are used. Fifteen non-empty codes fill cards 1 to 13; the last two
            ' are dropped.
            Case "13"
                ' Called before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' The code list must not be Nothing, or Split throws.
                Dim sampleText As String = Get_CodigoLoja()
                ' Thirteen rows split into fourteen pieces. Thirteen codes are placed, and the
                ' empty last piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go to the first empty label among thirteen, in card order.
                For Each item In sampleArray
                    ' Empty items from doubled semicolons are skipped without using a card.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' With a count of 13 and ten rows, labels 11 to 13 are never written,
                            ' so cards 11 to 13 are hidden if those labels were empty.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' Filling this seventh code label makes the right
                                                    ' arrow appear after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        ' LblCodEmpresa13 is the last code label checked for
                                                                        ' this count.
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            ' A fourteenth code, reachable when the query
                                                                            ' returns more rows than the count, reaches the
                                                                            ' empty Else below and is lost.
                                                                            LblCodEmpresa13.Text = item
                                                                        Else

                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for thirteen cards, counted among non-empty names only.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for thirteen cards come from their own Get_Lojas call.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Existing text on a name label is kept, and the name moves to the next empty
                ' label.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' The first non-empty name goes here unless the label already holds
                            ' text.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        ' Names past the thirteenth are dropped.
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            ' A thirteenth name lands here, and it is seen only
                                                                            ' when LblCodEmpresa13 is also filled.
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else

                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for thirteen cards, placed the same way as codes.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for thirteen cards come from the third query of this click.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Location labels above 13 are not touched for this count.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' An empty LOCALIZACAO value becomes " " and still takes this label.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        ' Last location label checked for a count of 13.
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            ' Once all thirteen location labels hold text,
                                                                            ' further locations go to the empty Else.
                                                                            LblLocEmpresa13.Text = item
                                                                        Else

                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Fourteen cards are used. Each list fills at most fourteen labels.
            Case "14"
                ' Runs here and once more after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' Fourteen rows give fifteen pieces after the split, and only the last, empty, one
                ' is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the lowest-numbered empty label among fourteen.
                For Each item In sampleArray
                    ' Blanks are skipped, so "a;;b" fills cards 1 and 2, not 1 and 3.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' A second click with a count of 14 finds all fourteen code labels
                            ' filled, so no code changes and the cards keep the first click's
                            ' text.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code goes here, and a filled
                                                    ' LblCodEmpresa7 makes the right arrow visible after
                                                    ' End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = item
                                                                        Else
                                                                            ' LblCodEmpresa14 is the last code label checked. A
                                                                            ' fifteenth code is dropped.
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                ' For fourteen rows, P14 lands here. A fifteenth
                                                                                ' row's code reaches the empty Else below.
                                                                                LblCodEmpresa14.Text = item
                                                                            Else

                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for fourteen cards, independent of how the codes were placed.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for fourteen cards are read in a separate query.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' If a name label holds text from before, later names shift one card down.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' If this label held "X" from before, N1 goes to LblNomeEmpresa2 and
                            ' the fourteenth name is dropped.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else
                                                                            ' Names past the fourteenth are dropped.
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                ' A fourteenth name lands here only after thirteen
                                                                                ' filled labels above it.
                                                                                LblNomeEmpresa14.Text = item
                                                                            Else

                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for fourteen cards follow the same placement.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for fourteen cards come from the LOCALIZACAO column.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Each location fills the first empty location label among fourteen.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' The first location piece is written here only if the label is empty.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            LblLocEmpresa13.Text = item
                                                                        Else
                                                                            ' LblLocEmpresa14 is the last location label checked
                                                                            ' for this count.
                                                                            If LblLocEmpresa14.Text = "" Then
                                                                                ' A fourteenth location lands here, and one more
                                                                                ' goes to the empty Else below.
                                                                                LblLocEmpresa14.Text = item
                                                                            Else

                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Fifteen cards are used. Codes "a;b;c;d;e;f;g;h;i;j;k;l;m;n;o;p" fill cards 1 to 15;
            ' p is dropped.
            Case "15"
                ' Called before filling. The call after End Select runs it again.
                Esconde_Mostra_Empr()
                ' The code list must be a string. Nothing throws at Split.
                Dim sampleText As String = Get_CodigoLoja()
                ' Fifteen rows split into sixteen pieces. Fifteen codes fill cards 1 to 15, and
                ' the empty last piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes are placed in the first empty label among fifteen, so existing text shifts
                ' later codes.
                For Each item In sampleArray
                    ' Empty items are skipped, including those from a trailing ";".
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' If TotalIPS reports 15 while twelve rows are returned, labels 13 to
                            ' 15 are not written and their cards stay hidden if empty.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code is written here, which is what
                                                    ' shows the right arrow after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = item
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = item
                                                                            Else
                                                                                ' LblCodEmpresa15 is the last code label checked for
                                                                                ' this count.
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    ' A fifteenth code needs fourteen filled labels
                                                                                    ' above it to reach this one.
                                                                                    LblCodEmpresa15.Text = item
                                                                                Else

                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for fifteen cards. Card k shows the k-th non-empty name.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for fifteen cards follow their own query.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Name labels already holding text are passed over.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' Names are placed in row order, so the first name in the POSTO sort
                            ' goes to card 1.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = item
                                                                            Else
                                                                                ' Names past the fifteenth are dropped.
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    ' A fifteenth name lands here. It shows only if
                                                                                    ' LblCodEmpresa15 also holds text.
                                                                                    LblNomeEmpresa15.Text = item
                                                                                Else

                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for fifteen cards, placed by order among non-empty locations.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for fifteen cards are split the same way as codes and names.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Fewer locations than fifteen leave the remaining location labels as they were.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' Existing text on LblLocEmpresa1 moves the first new location to card
                            ' 2.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            LblLocEmpresa13.Text = item
                                                                        Else
                                                                            If LblLocEmpresa14.Text = "" Then
                                                                                LblLocEmpresa14.Text = item
                                                                            Else
                                                                                ' Last location label checked for a count of 15.
                                                                                If LblLocEmpresa15.Text = "" Then
                                                                                    ' A fifteenth location lands here. A sixteenth goes
                                                                                    ' to the empty Else.
                                                                                    LblLocEmpresa15.Text = item
                                                                                Else

                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Sixteen cards are used. Ten non-empty codes fill cards 1 to 10, and cards 11 to 16
            ' keep their text.
            Case "16"
                ' Runs before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card changes.
                Dim sampleText As String = Get_CodigoLoja()
                ' Sixteen rows give seventeen pieces, and only the trailing empty piece is
                ' skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the first empty label among sixteen, in card order.
                For Each item In sampleArray
                    ' Skipped blanks use no card, so blanks in only one list misalign codes with
                    ' names.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' With a count of 16 and ten rows, labels 11 to 16 are not written.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' Filling LblCodEmpresa7 here is what makes the
                                                    ' right arrow visible when Esconde_Mostra_Empr runs
                                                    ' after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = item
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = item
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = item
                                                                                Else
                                                                                    ' LblCodEmpresa16 is the last code label checked. A
                                                                                    ' seventeenth code is dropped.
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        ' A sixteenth code lands here, and any further code
                                                                                        ' reaches the empty Else below.
                                                                                        LblCodEmpresa16.Text = item
                                                                                    Else

                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for sixteen cards, starting at LblNomeEmpresa.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for sixteen cards come from their own Get_Lojas call.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Each name fills the first empty name label, and labels holding text are kept.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' A repeat click leaves this label with the name the first click
                            ' placed, because only empty labels are written.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = item
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = item
                                                                                Else
                                                                                    ' Names past the sixteenth are dropped for this
                                                                                    ' count.
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        ' A sixteenth name lands here, and it is seen only
                                                                                        ' when card 16's code label is filled.
                                                                                        LblNomeEmpresa16.Text = item
                                                                                    Else

                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for sixteen cards use the same first-empty rule.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for sixteen cards are read in the third query.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Location labels above 16 are not touched for this count.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' An empty location in the table becomes " " and takes this label.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            LblLocEmpresa13.Text = item
                                                                        Else
                                                                            If LblLocEmpresa14.Text = "" Then
                                                                                LblLocEmpresa14.Text = item
                                                                            Else
                                                                                If LblLocEmpresa15.Text = "" Then
                                                                                    LblLocEmpresa15.Text = item
                                                                                Else
                                                                                    ' LblLocEmpresa16 is the last location label
                                                                                    ' checked.
                                                                                    If LblLocEmpresa16.Text = "" Then
                                                                                        ' A sixteenth location lands here, and a seventeenth
                                                                                        ' is discarded.
                                                                                        LblLocEmpresa16.Text = item
                                                                                    Else

                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Seventeen cards are used for codes and names. Eighteen non-empty codes fill cards 1
            ' to 17; the last is dropped.
            Case "17"
                ' Called before filling and again after End Select.
                Esconde_Mostra_Empr()
                ' The code list must not be Nothing, or Split throws.
                Dim sampleText As String = Get_CodigoLoja()
                ' Seventeen rows split into eighteen pieces. Seventeen codes are placed, and the
                ' empty last piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go to the first empty label among seventeen, so text left from before
                ' shifts later codes.
                For Each item In sampleArray
                    ' Empty items are skipped and use no card.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' If LblCodEmpresa1 held text from before, P1 goes to card 2 and the
                            ' seventeenth code is dropped.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code lands here, and the right arrow
                                                    ' shows once this label is filled.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = item
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = item
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = item
                                                                                Else
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        LblCodEmpresa16.Text = item
                                                                                    Else
                                                                                        ' LblCodEmpresa17 is the last code label checked for
                                                                                        ' this count.
                                                                                        If LblCodEmpresa17.Text = "" Then
                                                                                            ' A seventeenth code lands here. LblCodEmpresa18 is
                                                                                            ' not written for this count, so card 18 shows only
                                                                                            ' if it held earlier text.
                                                                                            LblCodEmpresa17.Text = item
                                                                                        Else

                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for seventeen cards, counted among non-empty names only.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for seventeen cards are split into pieces with one trailing empty piece.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' A name label already holding text is passed over, and the next empty one takes
                ' the name.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' The first non-empty name goes here unless the label already holds
                            ' text.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = item
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = item
                                                                                Else
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        LblNomeEmpresa16.Text = item
                                                                                    Else
                                                                                        ' Names past the seventeenth are dropped.
                                                                                        If LblNomeEmpresa17.Text = "" Then
                                                                                            ' A seventeenth name lands here, and it is seen only
                                                                                            ' if LblCodEmpresa17 is filled.
                                                                                            LblNomeEmpresa17.Text = item
                                                                                        Else

                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations for seventeen cards, placed the same way as codes.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for seventeen cards come from a third separate query.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Each location fills the first empty location label among seventeen.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' A location of " " fills this label and pushes the next location to
                            ' card 2.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            LblLocEmpresa13.Text = item
                                                                        Else
                                                                            If LblLocEmpresa14.Text = "" Then
                                                                                LblLocEmpresa14.Text = item
                                                                            Else
                                                                                If LblLocEmpresa15.Text = "" Then
                                                                                    LblLocEmpresa15.Text = item
                                                                                Else
                                                                                    If LblLocEmpresa16.Text = "" Then
                                                                                        LblLocEmpresa16.Text = item
                                                                                    Else
                                                                                        ' Last location label checked for a count of 17.
                                                                                        If LblLocEmpresa17.Text = "" Then
                                                                                            ' A seventeenth location lands here, and a further
                                                                                            ' one reaches the empty Else.
                                                                                            LblLocEmpresa17.Text = item
                                                                                        Else

                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

            ' Eighteen is the highest count with a case. Codes and names can fill up to eighteen
            ' cards.
            Case "18"
                ' Runs here and again after End Select.
                Esconde_Mostra_Empr()
                ' Nothing from Get_CodigoLoja throws at Split, before any card is filled.
                Dim sampleText As String = Get_CodigoLoja()
                ' Eighteen rows give nineteen pieces. Eighteen codes fill every code label
                ' Esconde_Mostra_Empr reads, and the empty last piece is skipped.
                Dim sampleArray() As String = sampleText.Split(";")
                ' Codes go into the first empty label among eighteen, in card order.
                For Each item In sampleArray
                    ' Blanks are skipped, so "a;;b" puts b on card 2.
                    If item = "" Then
                        Continue For
                    Else
                        If LblCodEmpresa1.Text = "" Then
                            ' With a count of 18 and fifteen rows, labels 16 to 18 are not
                            ' written, and cards 16 to 18 stay hidden if those labels were empty.
                            LblCodEmpresa1.Text = item
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = item
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = item
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = item
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = item
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = item
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' The seventh code is written here, which turns on
                                                    ' the right arrow after End Select.
                                                    LblCodEmpresa7.Text = item
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = item
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = item
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = item
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = item
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = item
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = item
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = item
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = item
                                                                                Else
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        LblCodEmpresa16.Text = item
                                                                                    Else
                                                                                        If LblCodEmpresa17.Text = "" Then
                                                                                            LblCodEmpresa17.Text = item
                                                                                        Else
                                                                                            ' LblCodEmpresa18 is the last code label checked. A
                                                                                            ' nineteenth code is dropped.
                                                                                            If LblCodEmpresa18.Text = "" Then
                                                                                                ' LblCodEmpresa18 is also the last label in
                                                                                                ' Esconde_Mostra_Empr's array, so every card that
                                                                                                ' method handles can be filled by this case.
                                                                                                LblCodEmpresa18.Text = item
                                                                                            Else

                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Names for this count start at LblNomeEmpresa and run to LblNomeEmpresa18.
                Dim sampleText1 As String = Get_NomeLoja()
                ' Names for eighteen cards come from their own query on NOMEPOSTO.
                Dim sampleArray1() As String = sampleText1.Split(";")
                ' Name labels holding text from before are kept, and later names shift down.
                For Each item In sampleArray1
                    If item = "" Then
                        Continue For
                    Else
                        If LblNomeEmpresa.Text = "" Then
                            ' A repeat click with a count of 18 finds every name label filled and
                            ' changes none of them.
                            LblNomeEmpresa.Text = item
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = item
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = item
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = item
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = item
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = item
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = item
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = item
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = item
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = item
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = item
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = item
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = item
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = item
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = item
                                                                                Else
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        LblNomeEmpresa16.Text = item
                                                                                    Else
                                                                                        If LblNomeEmpresa17.Text = "" Then
                                                                                            LblNomeEmpresa17.Text = item
                                                                                        Else
                                                                                            ' Names past the eighteenth are dropped.
                                                                                            If LblNomeEmpresa18.Text = "" Then
                                                                                                ' An eighteenth name lands here, and it is seen only
                                                                                                ' when LblCodEmpresa18 also holds text.
                                                                                                LblNomeEmpresa18.Text = item
                                                                                            Else

                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                ' Locations are placed by order among the non-empty locations, the same as codes.
                Dim sampleText2 As String = Get_LocationLoja()
                ' Locations for eighteen cards are the last of the three queries for this click.
                Dim sampleArray2() As String = sampleText2.Split(";")
                ' Each location fills the first empty location label, in card order.
                For Each item In sampleArray2
                    If item = "" Then
                        Continue For
                    Else
                        If LblLocEmpresa1.Text = "" Then
                            ' The first location piece is written here only if LblLocEmpresa1 is
                            ' empty.
                            LblLocEmpresa1.Text = item
                        Else
                            If LblLocEmpresa2.Text = "" Then
                                LblLocEmpresa2.Text = item
                            Else
                                If LblLocEmpresa3.Text = "" Then
                                    LblLocEmpresa3.Text = item
                                Else
                                    If LblLocEmpresa4.Text = "" Then
                                        LblLocEmpresa4.Text = item
                                    Else
                                        If LblLocEmpresa5.Text = "" Then
                                            LblLocEmpresa5.Text = item
                                        Else
                                            If LblLocEmpresa6.Text = "" Then
                                                LblLocEmpresa6.Text = item
                                            Else
                                                If LblLocEmpresa7.Text = "" Then
                                                    LblLocEmpresa7.Text = item
                                                Else
                                                    If LblLocEmpresa8.Text = "" Then
                                                        LblLocEmpresa8.Text = item
                                                    Else
                                                        If LblLocEmpresa9.Text = "" Then
                                                            LblLocEmpresa9.Text = item
                                                        Else
                                                            If LblLocEmpresa10.Text = "" Then
                                                                LblLocEmpresa10.Text = item
                                                            Else
                                                                If LblLocEmpresa11.Text = "" Then
                                                                    LblLocEmpresa11.Text = item
                                                                Else
                                                                    If LblLocEmpresa12.Text = "" Then
                                                                        LblLocEmpresa12.Text = item
                                                                    Else
                                                                        If LblLocEmpresa13.Text = "" Then
                                                                            LblLocEmpresa13.Text = item
                                                                        Else
                                                                            If LblLocEmpresa14.Text = "" Then
                                                                                LblLocEmpresa14.Text = item
                                                                            Else
                                                                                If LblLocEmpresa15.Text = "" Then
                                                                                    LblLocEmpresa15.Text = item
                                                                                Else
                                                                                    If LblLocEmpresa16.Text = "" Then
                                                                                        LblLocEmpresa16.Text = item
                                                                                    Else
                                                                                        If LblLocEmpresa17.Text = "" Then
                                                                                            LblLocEmpresa17.Text = item
                                                                                        Else
                                                                                            ' LblLocEmpresa18 is the last location label this
                                                                                            ' loop checks. A location arriving once it is full
                                                                                            ' is dropped.
                                                                                            If LblLocEmpresa18.Text = "" Then
                                                                                                ' With eighteen rows, L18 lands here, and any
                                                                                                ' further location goes to the empty Else.
                                                                                                LblLocEmpresa18.Text = item
                                                                                            Else

                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

        End Select
        '############################################# Prencher Completar empresas ####################################################################
        Esconde_Mostra_Empr()
    End Sub

    ''' <summary>
    ''' Shows the cards whose code label holds a store and hides the empty ones. The right arrow
    ''' shows when the second page (card 7 on) has a store.
    ''' </summary>
    Public Sub Esconde_Mostra_Empr()
        ' The panel array and the label array below are paired by position, so PnlEmp5 is shown or
        ' hidden from LblCodEmpresa5. Both arrays must keep eighteen entries in the same order.
        Dim Cartoes() As Panel = {PnlEmp1, PnlEmp2, PnlEmp3, PnlEmp4, PnlEmp5, PnlEmp6, PnlEmp7, PnlEmp8, PnlEmp9,
            PnlEmp10, PnlEmp11, PnlEmp12, PnlEmp13, PnlEmp14, PnlEmp15, PnlEmp16, PnlEmp17, PnlEmp18}
        ' Only code labels are read here. Name and location labels play no part in which cards are
        ' shown.
        Dim Codigos() As Label = {LblCodEmpresa1, LblCodEmpresa2, LblCodEmpresa3, LblCodEmpresa4, LblCodEmpresa5, LblCodEmpresa6,
            LblCodEmpresa7, LblCodEmpresa8, LblCodEmpresa9, LblCodEmpresa10, LblCodEmpresa11, LblCodEmpresa12,
            LblCodEmpresa13, LblCodEmpresa14, LblCodEmpresa15, LblCodEmpresa16, LblCodEmpresa17, LblCodEmpresa18}
        ' The loop covers indices 0 to 17, one for each of the eighteen entries in both arrays. An
        ' array with fewer entries would stop the loop with an index error.
        For i As Integer = 0 To 17
            ' A label holding a single space, which Get_Lojas produces for an empty value, counts
            ' as filled, so its card is shown.
            Cartoes(i).Visible = Codigos(i).Text <> ""
        Next
        ' With stores filling only cards 1 to 6 and LblCodEmpresa7 empty, the arrow is hidden. A
        ' seventh store on card 7 makes it visible.
        PictureBoxDireita.Visible = LblCodEmpresa7.Text <> ""
    End Sub

    ''' <summary>
    ''' One column of the current company's stores, in store order, as a ";"-separated list that
    ''' PBGrelha_Click splits onto the cards. An empty value is sent as a space, so it still takes
    ''' its card and the codes, names and locations stay paired.
    ''' </summary>
    Private Function Get_Lojas(Coluna As String) As String
        ' Starting from "" means zero rows return "", which PBGrelha_Click splits into a single
        ' empty piece and skips, so no card is filled.
        Dim Lista As String = ""
        ' The Using block closes the connection when the loop ends, including when the query
        ' throws, so each call opens and closes its own connection.
        Using Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            Ligacao.Open()
            ' The column name is joined into the SQL text rather than passed as a parameter, and
            ' the callers in this class pass POSTO, NOMEPOSTO or LOCALIZACAO. Every query sorts by
            ' POSTO, so each list follows store-code order. WITH (NOLOCK) is the SQL Server hint
            ' that reads without waiting for shared locks and can return uncommitted rows.
            Dim Cmd As New SqlClient.SqlCommand("SELECT " & Coluna & " FROM IP WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY POSTO", Ligacao)
            ' The company filter is sent as the @CodEmpresa parameter with the value NEmpresa()
            ' returns. AddWithValue takes the parameter's type from that value.
            Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim Leitor As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' Rows are read forward once, in the ORDER BY POSTO order, and appended to Lista in
            ' that order.
            While Leitor.Read()
                ' Leitor(0).ToString gives "" both for an empty text and for a database NULL, and
                ' both are replaced by " ". Rows P1, NULL and P3 build "P1; ;P3;", which splits
                ' into P1, " ", P3 and a final empty piece, so the space keeps card 2 for the
                ' middle row.
                Lista = Lista & If(Leitor(0).ToString = "", " ", Leitor(0).ToString) & ";"
            End While
        End Using
        ' When at least one row was read, the returned list ends with ";", which produces the
        ' trailing empty piece skipped by the card loops.
        Return Lista
    End Function

    Public Function Get_CodigoLoja() As String
        ' Store codes, from the POSTO column. Because this is also the sort column, the list is in
        ' ascending code order.
        Return Get_Lojas("POSTO")
    End Function

    Public Function Get_NomeLoja() As String
        ' Store names, read in a separate query from the codes but in the same POSTO order.
        Return Get_Lojas("NOMEPOSTO")
    End Function

    Public Function Get_LocationLoja() As String
        ' Locations, read in a third query with the same company filter and order.
        Return Get_Lojas("LOCALIZACAO")
    End Function

End Class
