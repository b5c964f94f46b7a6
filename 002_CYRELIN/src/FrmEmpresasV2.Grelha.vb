Partial Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on PBGrelha.Click and from FrmEmpresasV2_Load, which passes e = Nothing; sender and e
    ''' are never read. The steps are: switch which buttons and panels show, restyle labels and
    ''' inputs, fill up to eighteen code and name slot pairs from semicolon-separated lists, then
    ''' refresh the slots with Esconde_Mostra_Empr.
    ''' </summary>
    Private Sub PBGrelha_Click(sender As Object, e As EventArgs) Handles PBGrelha.Click

        ' PBLista with PBListaRed, and PBGrelha with PBGrelhaRed, are switched as opposite pairs.
        ' Afterwards PBLista and PBGrelhaRed show, while PBListaRed and PBGrelha are hidden. If
        ' one member of a pair changes, the other must change too, or both or neither of the pair
        ' will show.
        PBLista.Visible = True
        PBListaRed.Visible = False
        PBGrelha.Visible = False
        PBGrelhaRed.Visible = True
        ' PnlEmpresas is set visible here, and neither the rest of this handler nor
        ' Esconde_Mostra_Empr changes it again, so it ends shown whatever TotalEmpresas returns.
        ' The eighteen PnlEmp cards have their own Visible flags, which Esconde_Mostra_Empr sets
        ' one by one from the code labels.
        PnlEmpresas.Visible = True
        ' LblCCodigo, LBLCDescricao, PictureBox2, TxtProcurar, PBApagarPesquisa, the two arrow
        ' picture boxes and VScrollBar1 are all hidden here. None of them is shown again later in
        ' this handler, so they stay hidden after it returns.
        LblCCodigo.Visible = False
        LBLCDescricao.Visible = False
        ' PBDelete is the one control shown in this run of hiding lines. No later line in the
        ' handler hides it, so it ends visible.
        PBDelete.Visible = True
        ' RectangleShape7 is made visible here and hidden again further down before the handler
        ' returns. The later assignment is the one that holds, so the shape ends hidden. Deleting
        ' or moving either line changes what the user sees.
        RectangleShape7.Visible = True
        ' PictureBox2 is hidden together with the search controls on the next two lines.
        ' Esconde_Mostra_Empr touches only the PnlEmp cards and PictureBoxDireita, so none of
        ' these three is shown again by the refresh calls below.
        PictureBox2.Visible = False
        ' Hiding TxtProcurar leaves its Text as it was, so a search string typed earlier stays in
        ' the box. It shows again if another handler makes the box visible.
        TxtProcurar.Visible = False
        PBApagarPesquisa.Visible = False
        ' Location is relative to the parent's client area. X = -100 puts pnlPrincipal's left edge
        ' 100 pixels beyond the left edge of its container, so the leftmost 100 pixels of the
        ' panel are cut off. The value is absolute, not an offset, so running the handler again
        ' leaves the panel at the same place.
        pnlPrincipal.Location = New Point(-100, 0)
        ' This False lasts only until Esconde_Mostra_Empr runs, because that method sets
        ' PictureBoxDireita.Visible from LblCodEmpresa7. The call after the Select therefore shows
        ' the right arrow when slot 7 holds a code and hides it otherwise. Changing this line
        ' alone does not change what the user finally sees.
        PictureBoxDireita.Visible = False
        ' Unlike PictureBoxDireita, PictureBoxEsquerda is not set anywhere in Esconde_Mostra_Empr,
        ' so this False is what the user sees after the handler returns.
        PictureBoxEsquerda.Visible = False
        ' Only Visible changes. The scroll bar's Value and range are left as they were, so its
        ' stored position survives while it is hidden.
        VScrollBar1.Visible = False

        ' PBBarra and both PnlEsqDir panels are shown after pnlPrincipal has moved. Each line sets
        ' a single property on a different control, so the order within this group has no effect
        ' on the result.
        PBBarra.Visible = True
        PnlEsqDir.Visible = True
        PnlEsqDir2.Visible = True
        ' This is the second assignment to RectangleShape7 in this handler. It overrides the True
        ' set above.
        RectangleShape7.Visible = False
        ' Hiding LblContador does not change its Text, and nothing else in this handler or in
        ' Esconde_Mostra_Empr shows it again.
        LblContador.Visible = False

        ' LblNovo and LblNome get CorTextos_Vermelho here. LblNovo is styled again further down
        ' with CorTextos_Preto and CorFundo_Branco, and because those calls run later, they decide
        ' its final text and background.
        ClsCores.CorTextos_Vermelho(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)

        ' LblGravar gets CorTextos_Preto, while LblCancelar, LblEnviar, LblReceber and
        ' LblIndicacao get CorTextos_PretoMAX. These are different ClsCores calls, so the labels
        ' in this group are not necessarily styled alike.
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblEnviar)
        ClsCores.CorTextos_PretoMAX(LblReceber)
        ClsCores.CorTextos_PretoMAX(LblIndicacao)

        ' Silver is assigned to BackColor directly, not through ClsCores. CorTextos_Branco is then
        ' applied to the same label two lines down, so anything that call sets on LblEmpresasEsq
        ' takes effect after this line.
        LblEmpresasEsq.BackColor = Color.Silver

        ' PnlSuperiorFamilia is styled once, through ClsCores rather than by a direct BackColor
        ' assignment, and no later line in the handler restyles it.
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorTextos_Branco(LblEmpresasEsq)

        ' All four inputs get the same WhiteSmoke background. Each input has two RS shapes,
        ' RSCodigo with RSCodigo2 and so on. The first set is shown here and the second set after
        ' the label text below, so all eight shapes end visible.
        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtDescricao.BackColor = Color.WhiteSmoke
        ' Only BackColor is set on CmbArtigos and CmbFamilias. Their items and current selections
        ' are left untouched by this handler.
        CmbArtigos.BackColor = Color.WhiteSmoke
        CmbFamilias.BackColor = Color.WhiteSmoke
        RSCodigo.Visible = True
        RSDescricao.Visible = True
        RSCMBArtigos.Visible = True
        RSCMBFamilias.Visible = True

        ' The heading is looked up by ClsIdioma.Traducoes with the key "Empresas" rather than set
        ' as a literal. The text shown therefore follows whatever that lookup returns for the key.
        LblEmpresasEsq.Text = ClsIdioma.Traducoes("Empresas")

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCMBArtigos2.Visible = True
        RSCMBFamilias2.Visible = True

        ' PBGravarVermelho and PBGravarBranco are switched as an opposite pair. After this line
        ' only PBGravarBranco is visible.
        PBGravarVermelho.Visible = False
        PBGravarBranco.Visible = True

        ' This second styling pass on LblNovo runs after the CorTextos_Vermelho call above, so
        ' these two calls decide how the label ends up. Moving them above that call would give the
        ' final look back to CorTextos_Vermelho. LblNome has no second pass and keeps the earlier
        ' styling.
        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorFundo_Branco(LblNovo)

        ' TotalEmpresas() is evaluated once and its result is compared with the text cases "1" to
        ' "18". It only decides how many slot pairs this handler fills. It does not limit or check
        ' how long the lists read below are. A result that matches none of the cases, such as "0"
        ' or "19", fills no slot, and execution goes straight to the Esconde_Mostra_Empr call
        ' after the Select.
        Select Case TotalEmpresas()

            ' TotalEmpresas gave "1". One pair is filled: LblCodEmpresa1 and LblNomeEmpresa. Slots
            ' 2 to 18 are not referenced in this branch and keep whatever text they already held.
            Case "1"

                ' Every branch calls Esconde_Mostra_Empr before reading the lists, and the method
                ' calls it again after the Select. The last call is therefore the one that sees
                ' the filled labels.
                Esconde_Mostra_Empr()

                ' Get_Codigo and Get_Nome are each called once per branch, and always after the
                ' first Esconde_Mostra_Empr.
                Dim VarCodigo As String = Get_Codigo()
                ' Split on ";" keeps the pieces in list order, and that order becomes the slot
                ' order. If Get_Codigo returned Nothing, this call would throw a
                ' NullReferenceException, and neither the name pass nor the final
                ' Esconde_Mostra_Empr would run.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                ' The loop always walks the whole list. It does not stop once every slot is full,
                ' so pieces after the last slot are read and then discarded.
                For Each Codigos In PartirCodigo

                    ' Split returns an empty piece for a leading, trailing or doubled semicolon.
                    ' For example, ";C1;;C2;" gives "", "C1", "", "C2", "". This test skips those
                    ' pieces, so they never take a slot and never push later codes down. A piece
                    ' made only of spaces is not empty and does take a slot.
                    If Codigos <> "" Then
                        ' A piece lands in a slot only while that slot's Text is empty, so text
                        ' already in a label is never overwritten. With one slot, the first
                        ' non-empty code fills LblCodEmpresa1 and every later code is read and
                        ' ignored. "C1;C2" shows only "C1". VB's = treats Nothing and "" alike, so
                        ' a label whose Text was never set also counts as empty.
                        If LblCodEmpresa1.Text = "" Then
                            ' Codigos is a String, inferred from the array, and the whole piece is
                            ' written, spaces included. Take the list "1;2;" that Get_Empresas
                            ' builds for two rows: "1" fills LblCodEmpresa1, "2" finds it full and
                            ' this branch has no second slot, and the trailing "" is skipped
                            ' before any label is read.
                            LblCodEmpresa1.Text = Codigos
                        Else
                        End If
                    Else
                    End If
                Next

                ' The name list is split the same way as the codes. An empty or whitespace
                ' difference between the two lists is enough to misalign names and codes.
                Dim VarNome As String = Get_Nome()
                ' Get_Nome issues its own query, so the names are fetched only after the code loop
                ' has run to its end. If that query throws, the codes already placed stay in their
                ' labels and the handler ends without the refresh after the Select.
                Dim PartirNome As String() = VarNome.Split(";")

                ' Names are placed by a second, independent pass with the same empty-slot rule.
                ' Code slot k and name slot k belong together only by position. If one list has an
                ' extra non-empty piece before the other's, every later name sits one slot away
                ' from its code. Both lists must keep the same order.
                For Each Nomes In PartirNome

                    ' Get_Empresas turns an empty database value into a single space, so the only
                    ' empty piece this test normally meets is the one after the final semicolon.
                    ' Rows "N1", empty and "N3" give "N1; ;N3;", which splits into "N1", " ", "N3"
                    ' and "". Only the last piece is skipped here.
                    If Nomes <> "" Then
                        ' The first name slot is LblNomeEmpresa, with no number, while the first
                        ' code slot is LblCodEmpresa1. From the second slot on, the numbers line
                        ' up: LblNomeEmpresa2 goes with LblCodEmpresa2, and so on. Any loop or
                        ' helper that walks these labels by number has to treat slot 1 of the
                        ' names separately.
                        If LblNomeEmpresa.Text = "" Then
                            ' With a count of 1 the name pass has a single target. If
                            ' LblNomeEmpresa was filled on an earlier run, every name in the list
                            ' is read and discarded, and the label keeps its older text whatever
                            ' happened to LblCodEmpresa1.
                            LblNomeEmpresa.Text = Nomes
                        Else
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "2". Two pairs are filled: LblCodEmpresa1 and 2, and
            ' LblNomeEmpresa and LblNomeEmpresa2.
            Case "2"

                ' If all code labels are still empty at this point, this call hides all eighteen
                ' cards and also hides PictureBoxDireita, because LblCodEmpresa7 is empty. Cards
                ' appear only when the call after the Select sees the filled labels.
                Esconde_Mostra_Empr()

                ' Get_Codigo goes through Get_Empresas, which opens and closes its own
                ' SqlConnection. Each branch therefore makes two separate round trips to the
                ' database, one here for the codes and one later for the names.
                Dim VarCodigo As String = Get_Codigo()
                ' For two rows with codes "1" and "2", Get_Codigo returns "1;2;", and Split gives
                ' three pieces: "1", "2" and an empty last one. An empty table gives "", which
                ' Split turns into one empty piece, so the loop runs once and places nothing.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                ' Pieces are visited strictly left to right. Each non-empty piece walks the If
                ' chain from slot 1 until it finds an empty label or runs out of slots.
                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            ' Placing a code here ends that piece's work. The next iteration
                            ' starts again at slot 1's test, which now fails because
                            ' LblCodEmpresa1 holds text, and that pushes the next code on to slot
                            ' 2.
                            LblCodEmpresa1.Text = Codigos
                        Else
                            ' Slot 2 is tried only when slot 1 already holds text. If
                            ' LblCodEmpresa1 was already filled before this ran, the first code
                            ' goes to LblCodEmpresa2 and the second code is dropped. For example,
                            ' with slot 1 holding "X", the list "C1;C2" leaves X, C1.
                            If LblCodEmpresa2.Text = "" Then
                                ' Tracing "1;2;" with both slots empty: "1" goes to
                                ' LblCodEmpresa1, "2" fails the slot 1 test and lands here in
                                ' LblCodEmpresa2, and the trailing "" never reaches this chain.
                                LblCodEmpresa2.Text = Codigos
                            Else
                            End If
                        End If
                    Else
                    End If
                Next

                ' Get_Nome sorts by the same CODEMPRESA cast as Get_Codigo. That shared order is
                ' what lets name k sit beside code k, as long as both queries return the same
                ' rows.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for two slots. With "N1" alone, only LblNomeEmpresa is filled, and
                ' LblNomeEmpresa2 keeps its old text even when LblCodEmpresa2 received a code.
                For Each Nomes In PartirNome

                    ' A name that is only a space, which is how Get_Empresas sends an empty
                    ' NOMEEMPRESA, passes this test and fills a slot. That keeps the later names
                    ' beside their codes.
                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            ' A third non-empty name finds both slots full and is discarded,
                            ' because every test in this chain fails for it.
                            If LblNomeEmpresa2.Text = "" Then
                                ' This is the second and last name slot for a count of 2. With
                                ' "N1;N2;" and both slots empty, the names fill in order and match
                                ' LblCodEmpresa1 and LblCodEmpresa2 from the code pass.
                                LblNomeEmpresa2.Text = Nomes
                            Else
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "3". Three pairs are filled. Slots 4 to 18 keep their current
            ' text, so a slot filled by an earlier run with a larger count is not cleared here.
            Case "3"

                ' The cards shown by this first call reflect whatever the code labels held after
                ' the previous run, which may be more or fewer than three, because nothing in this
                ' handler blanks a label.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Three rows give a string such as "1;2;3;" and four pieces. The fourth piece is
                ' empty and skipped, so exactly three codes compete for the three slots.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            ' On a second run with the same data, LblCodEmpresa1 to 3 already hold
                            ' the codes from the first run. Every piece then fails all three
                            ' tests, and the labels keep their earlier text.
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                ' The slot 2 test reads the label's current Text, which an earlier
                                ' iteration of this same loop may just have set. That is how
                                ' consecutive codes spread across slots 1, 2 and 3 without an
                                ' index variable.
                                LblCodEmpresa2.Text = Codigos
                            Else
                                ' LblCodEmpresa3 is the last code slot in this branch.
                                ' "C1;C2;C3;C4" fills slots 1 to 3 and drops "C4", while "C1;;C3"
                                ' fills only slots 1 and 2, with "C1" and "C3".
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' If the names query returns fewer rows than the codes query, the name slots it
                ' does not reach keep their old text. Their cards are still shown, because
                ' Esconde_Mostra_Empr looks only at the code labels.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for three slots, run after all codes are placed. The names never
                ' influence which code slot is used.
                For Each Nomes In PartirNome

                    ' In a three-slot run with the names "N1;N2;N3;N4;", the fourth name passes
                    ' this test but finds all three name slots full and changes nothing.
                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                ' If an earlier run left LblNomeEmpresa empty but LblNomeEmpresa2
                                ' still holds an old name, the first name goes to slot 1. The
                                ' second name then skips the old text in slot 2 and goes to slot
                                ' 3.
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                ' LblNomeEmpresa3 receives a name only when LblNomeEmpresa and
                                ' LblNomeEmpresa2 both already hold text.
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "4". Up to four pairs are filled. A list shorter than four leaves
            ' the highest slots untouched rather than blank.
            Case "4"

                ' A count of 4 cannot fill slot 7. After this branch, PictureBoxDireita shows only
                ' if LblCodEmpresa7 already held text from an earlier run.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' With the codes "1;2;3;4;" the pieces are "1" to "4" plus one empty piece. Each
                ' code fails one more test than the one before it, so "4" is checked against slots
                ' 1, 2 and 3 before it is placed in slot 4.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    ' Suppose slot 3 already holds "X" and the list is "1;2;3;4;".
                                    ' Codes 1 and 2 take slots 1 and 2, code 3 skips slot 3 and
                                    ' lands in slot 4, and code 4 is dropped. Cards 1 to 4 then
                                    ' show 1, 2, X and 3.
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    ' LblCodEmpresa4 is reached only after slots 1 to 3 are all
                                    ' non-empty. With "C1;C2;C3", this test is never reached and
                                    ' slot 4 keeps its old text.
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' The names are fetched even when no code was placed. A run that found every code
                ' slot full still runs the query and walks the whole names list.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for four slots. Empty pieces are skipped here as in the code pass, so
                ' ";N1;N2" fills LblNomeEmpresa with "N1".
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            ' On a run that starts with LblNomeEmpresa empty, the first name lands
                            ' here. From then on this label's Text makes every later name move on
                            ' to the second slot's test.
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    ' A name reaches LblNomeEmpresa3 only on its third test, after
                                    ' it has found the unnumbered first slot and LblNomeEmpresa2
                                    ' both occupied.
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    ' The fifth and later non-empty names fall through every test
                                    ' and change nothing.
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "5". Five pairs are filled, from LblCodEmpresa1 and
            ' LblNomeEmpresa up to LblCodEmpresa5 and LblNomeEmpresa5.
            Case "5"

                ' This branch writes at most cards 1 to 5. A card 6 that was shown after an
                ' earlier, larger run still has text in its code label, so it stays visible after
                ' the final refresh too.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Five rows with the codes 1, 2, 3, 10 and 20 come back as "1;2;3;10;20;" because
                ' the query sorts numerically. With empty slots, slots 1 to 5 receive 1, 2, 3, 10
                ' and 20.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        ' A code lands in LblCodEmpresa4 only on the iteration
                                        ' after slots 1 to 3 were found full. For "1;2;3;10;20;"
                                        ' that is code 10, the fourth non-empty piece.
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        ' The last code slot here. Of "C1;C2;C3;C4;C5;C6;C7",
                                        ' slots 1 to 5 get C1 to C5, and C6 and C7 are read and
                                        ' discarded.
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' The names come back in the same sort. With the codes above, LblNomeEmpresa4
                ' receives the name of the row whose code is 10, provided both lists hold one
                ' piece per row.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for five slots. If the name list holds only three names,
                ' LblNomeEmpresa4 and LblNomeEmpresa5 keep their previous text beside freshly
                ' filled codes.
                For Each Nomes In PartirNome

                    ' Nomes is checked before any label is read, so an empty piece costs no label
                    ' tests and takes no slot.
                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        ' For five names where the third is stored empty, "N1;N2;
                                        ' ;N4;N5;" puts a single space in LblNomeEmpresa3, and N4
                                        ' and N5 land in slots 4 and 5, beside codes 4 and 5.
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        ' LblNomeEmpresa5 is tried only after the four slots
                                        ' before it hold text.
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "6". Six pairs are filled. Slots 7 to 18 are not referenced in
            ' this branch.
            Case "6"

                ' Six is the largest count whose branch never touches slot 7. For counts 1 to 6,
                ' the right arrow depends only on text left in LblCodEmpresa7 from before.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Six rows give seven pieces. A code stored empty in the database arrives as " "
                ' and still takes a slot. For "1; ;3;4;5;6;", slot 2 gets a single space and card
                ' 2 is shown, because Esconde_Mostra_Empr tests only against "".
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            ' Starting from empty slots, the fifth non-empty code
                                            ' lands here. A code that is a single space earlier in
                                            ' the list counts as one of those five.
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            ' Sixth and last code slot here. Each code passes
                                            ' through up to six emptiness tests before being
                                            ' placed or dropped, so the seventh code runs all six
                                            ' and lands nowhere.
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' The names are read only after the code loop ends. Codes dropped at the end of
                ' the code chain therefore have no effect on which names are placed.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for six slots, with the same skipping of empty pieces and the same
                ' first-empty-slot rule as the codes.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            ' LblNomeEmpresa6 ends the chain. With
                                            ' "N1;N2;N3;N4;N5;N6;N7", "N7" is discarded.
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "7". Seven pairs are filled, and slots 8 to 18 keep whatever they
            ' held before.
            Case "7"

                ' This is the smallest count whose branch can write LblCodEmpresa7. When it does,
                ' the final Esconde_Mostra_Empr shows PictureBoxDireita as well as card 7.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Seven rows, "1;2;3;4;5;6;7;", give eight pieces. From empty slots, the seventh
                ' code reaches slot 7 after six failed tests, and that makes the right arrow
                ' appear at the end.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                ' Slot 6 is the last card before the one that drives
                                                ' PictureBoxDireita, so filling it alone does not
                                                ' show the right arrow.
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                ' Seventh and last code slot. "C1;;;C2" counts as
                                                ' two codes, not four, so only slots 1 and 2 change
                                                ' and slot 7 is not reached.
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' For seven rows, the name in LblNomeEmpresa7 sits on card 7, the first card whose
                ' code controls the right arrow. Name slots never affect the arrow themselves.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for seven slots. Position, not content, ties each name to the code in
                ' the same slot.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                ' LblNomeEmpresa7 takes a name only after the six
                                                ' slots before it are non-empty.
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "8". Eight pairs are filled.
            Case "8"

                ' Esconde_Mostra_Empr rebuilds its two eighteen-element arrays on every call and
                ' keeps no state between calls. Calling it here and again after the Select only
                ' repeats the same test on the labels' current text.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' With eight rows, Split returns nine pieces and the loop body runs nine times.
                ' Only the final empty piece is skipped by the test below.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' With the codes "1;2;3;4;5;6;7;8;" and empty slots,
                                                    ' code 7 lands here and code 8 goes on to the last
                                                    ' slot of this branch.
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    ' LblCodEmpresa8 is the last code slot here. A list
                                                    ' of ten codes fills eight slots and drops the last
                                                    ' two.
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

                ' If the names list is shorter than eight, for example "N1;N2;N3;N4;N5;N6;", name
                ' slots 7 and 8 are not written. They keep their old text beside the codes placed
                ' in slots 7 and 8.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for eight slots. A name list of ten fills eight slots and drops its
                ' last two names, independently of how many codes were placed.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    ' Eighth and last name slot. Any later names fall
                                                    ' through every test.
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Else
                    End If
                Next

            ' TotalEmpresas gave "9". Nine pairs are filled, and slots 10 to 18 are left as they
            ' were.
            Case "9"

                ' Count 9 leaves slots 10 to 18 alone. A card among them whose code label holds
                ' text from an earlier, larger run is still shown when this handler finishes.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Nine rows give ten pieces. List position is the only link to a slot: when all
                ' slots are empty at the start, the fifth non-empty piece goes to slot 5, whatever
                ' its value.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    ' If LblCodEmpresa7 held text from before this run,
                                                    ' the seventh code skips on to slot 8, and the right
                                                    ' arrow shows whatever this run placed.
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        ' Ninth and last code slot. If, say, slot 5 already
                                                        ' held text, codes fill 1 to 4 and then 6 to 9, so
                                                        ' only eight new codes are shown and the ninth is
                                                        ' dropped.
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for nine slots. A slot already holding text is skipped here just as in
                ' the code pass, but separately, so codes and names can be skipped at different
                ' slots.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            ' When the first name slot is empty, the first non-empty name lands
                            ' here. Every later name begins its own walk down the chain from this
                            ' same test.
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        ' LblNomeEmpresa9 is the last slot in this chain.
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "10". Ten pairs are filled.
            Case "10"

                ' Before the fill, this call hides slot 10 and above unless those labels kept
                ' text. The call after the Select then shows every slot up to 10 that the code
                ' pass filled.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Take ten rows with the codes 1 to 10. CAST to int puts code 10 after code 9,
                ' where a text sort would have put "10" right after "1", so the numeric order is
                ' what gives slot 10 the highest code here.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            ' Code 9 lands in LblCodEmpresa9 when slots 1 to 8
                                                            ' are full and slot 9 is empty, whether those eight
                                                            ' were filled by this loop or held text from
                                                            ' earlier.
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            ' LblCodEmpresa10 ends the chain. A tenth code is
                                                            ' placed only when slots 1 to 9 all hold text,
                                                            ' whether from this list or from before.
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for ten slots. "N1;N2;...;N10;" ends with an empty piece from the
                ' trailing semicolon, which is skipped.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            ' Tenth and last name slot for this count.
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "11". Eleven pairs are filled, and slots 12 to 18 are not
            ' referenced.
            Case "11"

                ' Suppose an earlier run had count 18 and every code slot already holds text. Then
                ' this branch places nothing, and both Esconde_Mostra_Empr calls show all eighteen
                ' cards, although the count is now 11.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Eleven rows give twelve pieces. If the table holds fifteen rows while
                ' TotalEmpresas returned "11", the last four codes reach the end of this chain and
                ' are dropped.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                ' A code reaches LblCodEmpresa10 on its tenth test
                                                                ' in a run where slots 1 to 9 are full. When all
                                                                ' slots start empty, that is the tenth non-empty
                                                                ' piece of the list.
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                ' Eleventh and last code slot. A code reaching this
                                                                ' test has already found slots 1 to 10 non-empty.
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for eleven slots. The name pass may run out before the code pass or
                ' after it, since the two lists are only split, never compared.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                ' LblNomeEmpresa11 ends the chain, and a twelfth
                                                                ' name is discarded.
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "12". Twelve pairs are filled.
            Case "12"

                ' For count 12, this first refresh hides cards 13 to 18 only if their code labels
                ' are empty. Any of them that still hold text stay shown through both refresh
                ' calls.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Split does not trim, so a code stored with surrounding spaces is written to its
                ' label with those spaces.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    ' Tracing twelve codes "1;...;12;" from empty slots:
                                                                    ' code 11 lands here after ten failed tests, and
                                                                    ' code 12 goes on to the last slot of this branch.
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    ' Twelfth and last code slot. Of fifteen codes,
                                                                    ' twelve are shown and three are dropped.
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for twelve slots, run only after the code loop has finished.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    ' Twelfth and last name slot. Names after it fall
                                                                    ' through every test.
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "13". Thirteen pairs are filled, and slots 14 to 18 keep their
            ' text.
            Case "13"

                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Thirteen rows give fourteen pieces. When all slots are empty at the start, the
                ' thirteen non-empty codes fill slots 1 to 13, and cards 14 to 18 keep whatever
                ' visibility their labels give them.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        ' The thirteenth code is the first one this branch
                                                                        ' can place beyond slot 12. With a count of 12, it
                                                                        ' would have been dropped.
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        ' LblCodEmpresa13 is the last code slot here.
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for thirteen slots, with the same first-empty-slot rule.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        ' Thirteenth and last name slot.
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "14". Fourteen pairs are filled.
            Case "14"

                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' A code containing a semicolon is split into two pieces here and pushes every
                ' later code one slot down. The list format has no escape for the separator.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
                                                                        Else
                                                                            ' Fourteenth and last code slot. A code reaching
                                                                            ' this line has passed thirteen failed emptiness
                                                                            ' tests.
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = Codigos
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
                    Else
                    End If
                Next

                ' A name holding a semicolon, such as "A;B", becomes two pieces here. "A" and "B"
                ' take two name slots, every later name lands one slot after its code, and the
                ' last name is dropped at slot 14.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for fourteen slots.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
                                                                        Else
                                                                            ' LblNomeEmpresa14 ends this chain.
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "15". Fifteen pairs are filled, and slots 16 to 18 are untouched.
            Case "15"

                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Fifteen rows give sixteen pieces. Slots 16 to 18 are outside this chain, so a
                ' sixteenth non-empty code, if the list has one, is dropped even while
                ' LblCodEmpresa16 is empty.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                ' Suppose an earlier run with count 14 left slots 1
                                                                                ' to 14 full. A run with count 15 then places only
                                                                                ' the first code of the list, in slot 15, and drops
                                                                                ' the rest.
                                                                                LblCodEmpresa14.Text = Codigos
                                                                            Else
                                                                                ' Fifteenth and last code slot for this count.
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                ' Fifteen names against fourteen codes, or the reverse, is not detected. The pass
                ' fills name slots 1 to 15 from whatever pieces the list holds and leaves the rest
                ' unchanged.
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for fifteen slots.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = Nomes
                                                                            Else
                                                                                ' Fifteenth and last name slot.
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "16". Sixteen pairs are filled.
            Case "16"

                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Sixteen rows give seventeen pieces, the last one empty. Cards 17 and 18 are not
                ' written in this branch, so after a count 18 run followed by this one, both stay
                ' shown with their older codes.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = Codigos
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = Codigos
                                                                                Else
                                                                                    ' LblCodEmpresa16 is the last code slot here. Of
                                                                                    ' eighteen codes, the last two are dropped.
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        LblCodEmpresa16.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for sixteen slots.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = Nomes
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = Nomes
                                                                                Else
                                                                                    ' Sixteenth and last name slot.
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        LblNomeEmpresa16.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "17". Seventeen pairs are filled, and only slot 18 is left
            ' untouched.
            Case "17"

                ' Seventeen codes leave only card 18 to its earlier state. After a run with count
                ' 18, card 18 keeps showing its old code beside the other seventeen.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Suppose there are eighteen rows but the count is 17. The list then has eighteen
                ' non-empty pieces plus the trailing empty one, and the eighteenth code walks all
                ' seventeen tests and is dropped, even if LblCodEmpresa18 is empty.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = Codigos
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = Codigos
                                                                                Else
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        ' If a run with count 16 already filled slots 1 to
                                                                                        ' 16, no code stops here. The first code of the list
                                                                                        ' goes on to slot 17, and all later codes are
                                                                                        ' dropped.
                                                                                        LblCodEmpresa16.Text = Codigos
                                                                                    Else
                                                                                        ' Seventeenth and last code slot for this count.
                                                                                        If LblCodEmpresa17.Text = "" Then
                                                                                            LblCodEmpresa17.Text = Codigos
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
                    Else
                    End If
                Next

                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for seventeen slots.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = Nomes
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = Nomes
                                                                                Else
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        LblNomeEmpresa16.Text = Nomes
                                                                                    Else
                                                                                        ' LblNomeEmpresa17 ends this chain.
                                                                                        If LblNomeEmpresa17.Text = "" Then
                                                                                            LblNomeEmpresa17.Text = Nomes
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
                    Else
                    End If
                Next

            ' TotalEmpresas gave "18", the largest count handled. All eighteen pairs are tried,
            ' and a higher count matches no case and fills nothing.
            Case "18"

                ' With count 18 every card can be written this run, but a label that already holds
                ' text still blocks its slot. Eighteen fresh codes show only if all eighteen code
                ' labels were empty when the loop began.
                Esconde_Mostra_Empr()

                Dim VarCodigo As String = Get_Codigo()
                ' Eighteen rows give nineteen pieces. With a nineteenth row the string has twenty
                ' pieces, and the nineteenth code passes all eighteen tests without being placed.
                Dim PartirCodigo As String() = VarCodigo.Split(";")

                For Each Codigos In PartirCodigo

                    If Codigos <> "" Then
                        If LblCodEmpresa1.Text = "" Then
                            LblCodEmpresa1.Text = Codigos
                        Else
                            If LblCodEmpresa2.Text = "" Then
                                LblCodEmpresa2.Text = Codigos
                            Else
                                If LblCodEmpresa3.Text = "" Then
                                    LblCodEmpresa3.Text = Codigos
                                Else
                                    If LblCodEmpresa4.Text = "" Then
                                        LblCodEmpresa4.Text = Codigos
                                    Else
                                        If LblCodEmpresa5.Text = "" Then
                                            LblCodEmpresa5.Text = Codigos
                                        Else
                                            If LblCodEmpresa6.Text = "" Then
                                                LblCodEmpresa6.Text = Codigos
                                            Else
                                                If LblCodEmpresa7.Text = "" Then
                                                    LblCodEmpresa7.Text = Codigos
                                                Else
                                                    If LblCodEmpresa8.Text = "" Then
                                                        LblCodEmpresa8.Text = Codigos
                                                    Else
                                                        If LblCodEmpresa9.Text = "" Then
                                                            LblCodEmpresa9.Text = Codigos
                                                        Else
                                                            If LblCodEmpresa10.Text = "" Then
                                                                LblCodEmpresa10.Text = Codigos
                                                            Else
                                                                If LblCodEmpresa11.Text = "" Then
                                                                    LblCodEmpresa11.Text = Codigos
                                                                Else
                                                                    If LblCodEmpresa12.Text = "" Then
                                                                        LblCodEmpresa12.Text = Codigos
                                                                    Else
                                                                        If LblCodEmpresa13.Text = "" Then
                                                                            LblCodEmpresa13.Text = Codigos
                                                                        Else
                                                                            If LblCodEmpresa14.Text = "" Then
                                                                                LblCodEmpresa14.Text = Codigos
                                                                            Else
                                                                                If LblCodEmpresa15.Text = "" Then
                                                                                    LblCodEmpresa15.Text = Codigos
                                                                                Else
                                                                                    If LblCodEmpresa16.Text = "" Then
                                                                                        LblCodEmpresa16.Text = Codigos
                                                                                    Else
                                                                                        If LblCodEmpresa17.Text = "" Then
                                                                                            ' After a count 17 run on the same list, slot 17 is
                                                                                            ' full and this line is not reached. The first code
                                                                                            ' of the list goes on to slot 18, so card 18 shows
                                                                                            ' code 1 rather than code 18.
                                                                                            LblCodEmpresa17.Text = Codigos
                                                                                        Else
                                                                                            ' LblCodEmpresa18 is the last code slot anywhere in
                                                                                            ' this handler, so a nineteenth code is never shown,
                                                                                            ' whatever the count.
                                                                                            If LblCodEmpresa18.Text = "" Then
                                                                                                LblCodEmpresa18.Text = Codigos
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
                    Else
                    End If
                Next

                ' This eighteen-slot name pass is the widest. A nineteenth name, like a nineteenth
                ' code, is dropped, so both lists are capped at the same eighteen entries.
                Dim VarNome As String = Get_Nome()
                Dim PartirNome As String() = VarNome.Split(";")

                ' Name pass for eighteen slots, covering LblNomeEmpresa through LblNomeEmpresa18.
                For Each Nomes In PartirNome

                    If Nomes <> "" Then
                        If LblNomeEmpresa.Text = "" Then
                            LblNomeEmpresa.Text = Nomes
                        Else
                            If LblNomeEmpresa2.Text = "" Then
                                LblNomeEmpresa2.Text = Nomes
                            Else
                                If LblNomeEmpresa3.Text = "" Then
                                    LblNomeEmpresa3.Text = Nomes
                                Else
                                    If LblNomeEmpresa4.Text = "" Then
                                        LblNomeEmpresa4.Text = Nomes
                                    Else
                                        If LblNomeEmpresa5.Text = "" Then
                                            LblNomeEmpresa5.Text = Nomes
                                        Else
                                            If LblNomeEmpresa6.Text = "" Then
                                                LblNomeEmpresa6.Text = Nomes
                                            Else
                                                If LblNomeEmpresa7.Text = "" Then
                                                    LblNomeEmpresa7.Text = Nomes
                                                Else
                                                    If LblNomeEmpresa8.Text = "" Then
                                                        LblNomeEmpresa8.Text = Nomes
                                                    Else
                                                        If LblNomeEmpresa9.Text = "" Then
                                                            LblNomeEmpresa9.Text = Nomes
                                                        Else
                                                            If LblNomeEmpresa10.Text = "" Then
                                                                LblNomeEmpresa10.Text = Nomes
                                                            Else
                                                                If LblNomeEmpresa11.Text = "" Then
                                                                    LblNomeEmpresa11.Text = Nomes
                                                                Else
                                                                    If LblNomeEmpresa12.Text = "" Then
                                                                        LblNomeEmpresa12.Text = Nomes
                                                                    Else
                                                                        If LblNomeEmpresa13.Text = "" Then
                                                                            LblNomeEmpresa13.Text = Nomes
                                                                        Else
                                                                            If LblNomeEmpresa14.Text = "" Then
                                                                                LblNomeEmpresa14.Text = Nomes
                                                                            Else
                                                                                If LblNomeEmpresa15.Text = "" Then
                                                                                    LblNomeEmpresa15.Text = Nomes
                                                                                Else
                                                                                    If LblNomeEmpresa16.Text = "" Then
                                                                                        LblNomeEmpresa16.Text = Nomes
                                                                                    Else
                                                                                        If LblNomeEmpresa17.Text = "" Then
                                                                                            LblNomeEmpresa17.Text = Nomes
                                                                                        Else
                                                                                            ' LblNomeEmpresa18 is the last name slot. Later
                                                                                            ' names are read and discarded.
                                                                                            If LblNomeEmpresa18.Text = "" Then
                                                                                                LblNomeEmpresa18.Text = Nomes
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
                    Else
                    End If
                Next

        End Select

        ' This call runs after the Select whatever TotalEmpresas returned, including a value that
        ' matched no case. It is the one call in the handler that always sees the labels as the
        ' fill steps left them. Inside a case it therefore runs twice: once before filling and
        ' once here. An exception thrown earlier, for example by Split on a Nothing list, skips
        ' it.
        Esconde_Mostra_Empr()

    End Sub

    ''' <summary>
    ''' Shows the cards whose code label holds a company and hides the empty ones. The right arrow
    ''' shows when the second page (card 7 on) has a company.
    ''' </summary>
    Public Sub Esconde_Mostra_Empr()
        ' The cards are listed in slot order, so index i here means card i + 1. The array is
        ' rebuilt on each call and holds references to the form's own panels, so setting Visible
        ' through it changes the real controls.
        Dim Cartoes() As Panel = {PnlEmp1, PnlEmp2, PnlEmp3, PnlEmp4, PnlEmp5, PnlEmp6, PnlEmp7, PnlEmp8, PnlEmp9,
            PnlEmp10, PnlEmp11, PnlEmp12, PnlEmp13, PnlEmp14, PnlEmp15, PnlEmp16, PnlEmp17, PnlEmp18}
        ' Codigos lists the code labels in the same order as Cartoes, so Cartoes(i) and Codigos(i)
        ' belong to the same slot. Reordering one array without the other would tie cards to the
        ' wrong labels.
        Dim Codigos() As Label = {LblCodEmpresa1, LblCodEmpresa2, LblCodEmpresa3, LblCodEmpresa4, LblCodEmpresa5, LblCodEmpresa6,
            LblCodEmpresa7, LblCodEmpresa8, LblCodEmpresa9, LblCodEmpresa10, LblCodEmpresa11, LblCodEmpresa12,
            LblCodEmpresa13, LblCodEmpresa14, LblCodEmpresa15, LblCodEmpresa16, LblCodEmpresa17, LblCodEmpresa18}
        ' 0 To 17 covers all eighteen entries of both arrays. A new card has to be added to both
        ' arrays and the upper bound raised, or the loop either skips it or indexes past the end.
        For i As Integer = 0 To 17
            ' A card shows exactly when its code label's Text is not empty, and name labels play
            ' no part. A label holding only a space, as Get_Empresas sends for an empty code,
            ' counts as non-empty and shows its card.
            Cartoes(i).Visible = Codigos(i).Text <> ""
        Next
        ' PictureBoxDireita follows LblCodEmpresa7 alone, whatever cards 8 to 18 hold. If slot 7
        ' is empty but slot 8 has a code, card 8 shows while the arrow stays hidden.
        PictureBoxDireita.Visible = LblCodEmpresa7.Text <> ""
    End Sub

    ''' <summary>
    ''' One column of the companies, in the grid's order (so card n is grid row n), as a
    ''' ";"-separated list that PBGrelha_Click splits onto the cards. An empty value is sent as a
    ''' space, so it still takes its card and codes and names stay paired.
    ''' </summary>
    Private Function Get_Empresas(Coluna As String) As String
        ' Lista starts empty and grows by one piece and one semicolon per row. With no rows the
        ' function returns "", and with n rows it returns n pieces, each followed by ";".
        Dim Lista As String = ""
        ' The Using block closes and disposes the connection when it ends, including when Open,
        ' ExecuteReader or Read throws. The exception still reaches the caller, and in
        ' PBGrelha_Click that ends the handler.
        Using Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Open runs on every call, so each Get_Codigo or Get_Nome call builds and tears down
            ' its own connection from ClsLigacaoSql.StrQueryLig.
            Ligacao.Open()
            ' Coluna becomes part of the SELECT text, so it must name a column of EMPRESAS;
            ' Get_Codigo and Get_Nome pass fixed literals. The ORDER BY sorts by numeric value, so
            ' the codes 2, 10 and 1 come back as 1, 2, 10 rather than the text order 1, 10, 2. A
            ' CODEMPRESA that SQL Server cannot convert to int raises a SqlException. WITH
            ' (NOLOCK) lets the read go ahead without waiting on locks that other transactions
            ' hold.
            Dim Cmd As New SqlClient.SqlCommand("SELECT " & Coluna & " FROM EMPRESAS WITH (NOLOCK) ORDER BY CAST(CODEMPRESA AS INT)", Ligacao)
            ' Only column 0 is read below, which is the single column named in the SELECT.
            Dim Leitor As SqlClient.SqlDataReader = Cmd.ExecuteReader
            ' Rows arrive in ORDER BY order. That order becomes the order of the pieces in Lista
            ' and so the slot order on the cards.
            While Leitor.Read()
                ' Leitor(0).ToString turns a database NULL, which arrives as DBNull, into "", and
                ' both that and a real empty string are replaced by one space. The rows "1", NULL
                ' and "3" therefore give "1; ;3;", so the NULL row still takes slot 2 and the
                ' following codes and names are not shifted.
                Lista = Lista & If(Leitor(0).ToString = "", " ", Leitor(0).ToString) & ";"
            End While
        End Using
        ' When at least one row was read, the string ends with ";". That is why Split in
        ' PBGrelha_Click yields one extra, empty piece, which the handler skips.
        Return Lista
    End Function

    ''' <summary>
    ''' Returns the CODEMPRESA column in numeric code order as a ";"-terminated list, for example
    ''' "1;2;10;" for three rows.
    ''' </summary>
    Public Function Get_Codigo() As String
        Return Get_Empresas("CODEMPRESA")
    End Function

    ''' <summary>
    ''' Returns NOMEEMPRESA in the same row order as Get_Codigo, so the k-th name belongs to the row
    ''' of the k-th code as long as both queries see the same rows.
    ''' </summary>
    Public Function Get_Nome() As String
        Return Get_Empresas("NOMEEMPRESA")
    End Function

End Class
