Partial Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the card that matches the grid's current row and resets the other seventeen
    ''' cards, then calls EditAllIn. Each branch sets the state of all eighteen cards, so the result
    ''' does not depend on which card was highlighted before. The grid must have a current cell.
    ''' When it has none, CurrentCell is Nothing and reading RowIndex throws before any card
    ''' changes.
    ''' </summary>
    Public Function Get_Select_Empr() As String
        ' RowIndex counts from zero and the cases count from one as text, so row 0 becomes "1" and
        ' row 17 becomes "18". Select Case compares whole strings, so "1" never matches "10"
        ' through "18". A row index of 18 or more gives "19" or higher, matches no case, and
        ' leaves every card as it was. A nineteenth card would need its own branch, plus a reset
        ' block and a hide line in each of the eighteen existing branches. Without them, selecting
        ' an existing card would leave the new card highlighted.
        Select Case CStr(Me.DGVEmpresas.CurrentCell.RowIndex + 1)
            ' Row index 0. No RSPnl control comes before card 1, so this branch hides only the
            ' seventeen higher ones, at its end.
            Case "1"
                ' RSPnl1 is shown here. RSPnl2 to RSPnl18 are hidden at the end of this branch, so
                ' exactly one RSPnl is visible when it finishes.
                Me.RSPnl1.Visible = True
                ' The highlight set for the selected card is its RSPnl control, its three labels
                ' and its PBDelEmp control. Each label gets both a text call and a background
                ' call. The RSPnl and PBDelEmp controls get only a background call.
                ClsCores.CorFundo_Vermelho(RSPnl1)
                ' Card 1's name label is LblNomeEmpresa, without a number, unlike cards 2 to 18.
                ' Any lookup that builds the name as "LblNomeEmpresa" & n must treat card 1
                ' separately.
                ClsCores.CorTextos_Branco(LblNomeEmpresa)
                ' The background call follows the text call on the same label, and the pair
                ' touches only LblNomeEmpresa. LblCodEmp1 and LblCodEmpresa1 below each need their
                ' own pair. If either pair is dropped, that label stays as the previous branch
                ' left it, and card 1 shows a mix of highlighted and reset labels.
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa)
                ' Card 1 has two code labels, LblCodEmp1 and LblCodEmpresa1, and every branch
                ' treats them alike. Both get the text and background pair in the highlight set,
                ' and both get the pair in the reset set. If one is edited without the other in
                ' any of the eighteen branches, the labels stop matching for the selection that
                ' branch handles.
                ClsCores.CorTextos_Branco(LblCodEmp1)
                ClsCores.CorFundo_Vermelho(LblCodEmp1)
                ClsCores.CorTextos_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa1)
                ' PBDelEmp1 gets a background call and no text call, here and in each reset block,
                ' so this method changes nothing else on it. That makes the highlight set eight
                ' calls: RSPnl, three label pairs and PBDelEmp. The reset set is seven calls. The
                ' one call the reset set lacks is the RSPnl call, because RSPnl controls are
                ' hidden rather than recoloured.
                ClsCores.CorFundo_Vermelho(PBDelEmp1)

                ' Reset every other card with CorTextos_Preto and CorFundo_Branco. All seventeen
                ' are reset, not only the previously selected card, because the method keeps no
                ' record of the previous selection.
                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ' Card 2's reset block. Trace: if the previous call ran the card 2 branch,
                ' LblNomeEmpresa2, LblCodEmp2, LblCodEmpresa2 and PBDelEmp2 still carry the
                ' highlight calls, and RSPnl2 is visible. These seven calls give the four controls
                ' their reset calls, and the RSPnl2 line in the hide list at the end of this
                ' branch removes the frame.
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ' Each reset block repeats the same seven calls in the same order: text then
                ' background for the name label, for LblCodEmp and for LblCodEmpresa, then
                ' background only for PBDelEmp. Because the order is the same in every block of
                ' every branch, any two blocks can be compared line for line to spot a wrong
                ' number or a missing call.
                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ' The blocks name controls by literal number. A block copied from its neighbour
                ' and not renumbered would reset one card twice and another card never. In this
                ' branch the numbers run from 2 to 18 with no gap and no repeat, seventeen blocks
                ' in all.
                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ' Trace from row index 4 to row index 0: the earlier call ran the card 5 branch,
                ' which highlighted card 5 and showed RSPnl5. This call resets card 5's four
                ' controls in this block and hides RSPnl5 in the list at the end, so nothing from
                ' the card 5 selection remains on screen.
                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ' Card 10 is the first card with a two-digit number. Its controls end in 10,
                ' matching the case text "10" that selects it, and they are reset exactly as the
                ' one-digit cards are.
                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block is the last in the list and the highest card any branch handles.
                ' A row index of 17 selected earlier is undone by this block together with the
                ' RSPnl18 line below. No control numbered 19 or higher is touched anywhere in the
                ' method.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl2 to RSPnl18, seventeen controls. Together with RSPnl1 shown above,
                ' this leaves one visible RSPnl.
                Me.RSPnl2.Visible = False
                ' Each assignment is unconditional, so a control that is already hidden is set to
                ' False again and nothing changes for it. The branch therefore needs no record of
                ' which RSPnl was shown last: whichever of RSPnl2 to RSPnl18 it was, one of these
                ' lines hides it.
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' RSPnl18 closes the card 1 branch. Control then leaves the Select Case and
                ' reaches EditAllIn with RSPnl1 visible and card 1's controls carrying the
                ' highlight calls.
                Me.RSPnl18.Visible = False
            ' Row index 1. From here on, each branch first hides the lower-numbered RSPnl
            ' controls. It then shows and highlights its own card, resets the other cards' labels
            ' and PBDelEmp controls, and hides the higher-numbered RSPnl controls.
            Case "2"
                ' Hiding RSPnl1 here clears the frame left by an earlier selection of card 1.
                Me.RSPnl1.Visible = False
                ' RSPnl2 is shown only after RSPnl1 is hidden, so this branch never sets both to
                ' visible. The method gives RSPnl2 no background call other than
                ' CorFundo_Vermelho, so its visibility, not its colour, is what separates the
                ' selected card's frame from the others.
                Me.RSPnl2.Visible = True
                ' The same highlight set as in the card 1 branch, applied to the card 2 controls.
                ClsCores.CorFundo_Vermelho(RSPnl2)
                ' LblNomeEmpresa2 is the first numbered name label. It gets CorTextos_Preto and
                ' CorFundo_Branco in the other seventeen branches, so after any matching selection
                ' it holds one of exactly two states that this method sets.
                ClsCores.CorTextos_Branco(LblNomeEmpresa2)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa2)
                ClsCores.CorTextos_Branco(LblCodEmp2)
                ClsCores.CorFundo_Vermelho(LblCodEmp2)
                ClsCores.CorTextos_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa2)
                ' PBDelEmp2 completes card 2's highlight set of eight calls. The next statement is
                ' not part of that set, because it acts on card 1's RSPnl.
                ClsCores.CorFundo_Vermelho(PBDelEmp2)

                ' RSPnl1 gets the same background call that the card 1 branch gives it, although
                ' it was hidden at the top of this branch. The call sits just before card 1's
                ' reset block but is not one of that block's seven calls. Only the card 2 and card
                ' 3 branches contain it, which gives each of them 146 statements against 145 in
                ' every other branch.
                ClsCores.CorFundo_Vermelho(RSPnl1)
                ' Card 1 is reset through LblNomeEmpresa, its unnumbered name label.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's reset block runs from here down to PBDelEmp1. The method reaches card
                ' 1's name label only through the name LblNomeEmpresa. A rename of that label must
                ' therefore be made in card 1's highlight set and in this reset block in each of
                ' the other seventeen branches.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ' The reset list skips only card 2. A card left out of this list would keep the
                ' colours from an earlier selection.
                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ' Card 4's block. Trace from row index 3 to row index 1: the card 4 branch ran
                ' last, so card 4's labels and PBDelEmp4 carry the highlight calls. This block
                ' resets them, and the RSPnl4 line in the final hide list hides their frame.
                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ' Card 10's block in the card 2 branch. The method never reads how many rows the
                ' grid has, so this block runs even when the grid holds fewer than ten rows and
                ' card 10 could never have been selected.
                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the reset list. Seventeen blocks of seven calls make 119
                ' reset calls, covering every label and PBDelEmp control the method handles except
                ' card 2's.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl3 to RSPnl18, sixteen controls. RSPnl1 was hidden at the start of this
                ' branch, so RSPnl2 is the only one visible.
                Me.RSPnl3.Visible = False
                ' RSPnl1 was hidden at the top and RSPnl3 to RSPnl18 are hidden here, so RSPnl2 is
                ' left visible. Trace from row index 8: RSPnl9 was shown last. It is in this list
                ' and is hidden, and the card 9 block above has already reset its labels.
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This is the last statement of the card 2 branch. Control passes to EditAllIn
                ' after the Select ends.
                Me.RSPnl18.Visible = False
            ' Row index 2. Two RSPnl controls are hidden before this card and fifteen after it.
            Case "3"
                ' RSPnl1 and RSPnl2 are hidden first, so a frame from either earlier card does not
                ' stay on screen.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                ' RSPnl3 is shown only after RSPnl1 and RSPnl2 are hidden. Branches 2 to 18 follow
                ' the same pattern: hide every lower RSPnl, then show their own. The card 1 branch
                ' has no lower controls, so it begins with its show line.
                Me.RSPnl3.Visible = True
                ' The highlight set for card 3: RSPnl3, LblNomeEmpresa3, LblCodEmp3,
                ' LblCodEmpresa3 and PBDelEmp3.
                ClsCores.CorFundo_Vermelho(RSPnl3)
                ' LblNomeEmpresa3 gets the text call and then the background call, the same order
                ' each name label gets in its own branch.
                ClsCores.CorTextos_Branco(LblNomeEmpresa3)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa3)
                ClsCores.CorTextos_Branco(LblCodEmp3)
                ClsCores.CorFundo_Vermelho(LblCodEmp3)
                ClsCores.CorTextos_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa3)
                ' PBDelEmp3 closes the highlight set. As in every branch, the delete control gets
                ' a background call only.
                ClsCores.CorFundo_Vermelho(PBDelEmp3)

                ' This repeats the RSPnl1 call found in the card 2 branch, on a control hidden at
                ' the top of this branch. The card 3 branch is the last one that contains it. In
                ' branches 4 to 18 the highlight set is followed directly by card 1's reset block.
                ClsCores.CorFundo_Vermelho(RSPnl1)
                ' Reset seventeen cards, 1, 2 and 4 to 18. Card 3 is the gap between the card 2
                ' and card 4 blocks.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block, reached again through the unnumbered LblNomeEmpresa. Its seven
                ' calls are the same as in the card 2 branch.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ' Card 2's block. Trace from row index 1 to row index 2: the card 2 branch ran
                ' last. This block resets card 2's four controls, and the RSPnl2 line at the top
                ' of this branch has already hidden their frame.
                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ' Card 4's block follows card 2's directly. The reset calls run after the
                ' highlight calls, so a card 3 block placed here would override the highlight just
                ' applied to card 3.
                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. This branch runs when RowIndex is 2. Moving to another column
                ' of the same row keeps that RowIndex, so the same branch runs again and sets the
                ' same values.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl4 to RSPnl18, fifteen controls, so RSPnl3 is the only visible RSPnl.
                Me.RSPnl4.Visible = False
                ' Fifteen hide lines, RSPnl4 to RSPnl18. Together with the two hidden at the top,
                ' seventeen RSPnl controls are set to False in this branch and one to True, the
                ' same split every branch makes.
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This is the last statement of the card 3 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 3. Three RSPnl controls are hidden before this card and fourteen after it.
            Case "4"
                ' Hide RSPnl1 to RSPnl3 before RSPnl4 is shown.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                ' RSPnl4 is shown after three hide lines. In each branch the number of hide lines
                ' before the show line is the card number minus one: zero for card 1, three here,
                ' seventeen for card 18.
                Me.RSPnl4.Visible = True
                ' The highlight set for card 4. Its PBDelEmp control gets a background call only,
                ' the same as in every other branch.
                ClsCores.CorFundo_Vermelho(RSPnl4)
                ' The name label pair for card 4 follows the show line. Row index 3 reaches this
                ' branch, because CStr(3 + 1) is "4".
                ClsCores.CorTextos_Branco(LblNomeEmpresa4)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa4)
                ClsCores.CorTextos_Branco(LblCodEmp4)
                ClsCores.CorFundo_Vermelho(LblCodEmp4)
                ClsCores.CorTextos_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa4)
                ' PBDelEmp4 ends the highlight set. From this branch on, no call on RSPnl1 follows
                ' the highlight set, so the branch has 145 statements.
                ClsCores.CorFundo_Vermelho(PBDelEmp4)

                ' Reset cards 1 to 3 and 5 to 18. Card 4 has no reset block in this branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's reset block starts right after the highlight set. Trace from row index
                ' 0: the card 1 branch ran last. RSPnl1 was hidden at the top of this branch, and
                ' these seven calls reset card 1's labels and PBDelEmp1.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ' Card 2's block. Each reset block acts only on its own card's four controls, so
                ' reordering whole blocks within a branch would give the same end state, but
                ' dropping one would not.
                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ' Card 3's block is the last before the gap for card 4. Trace from row index 2:
                ' the card 3 branch ran last. This block resets card 3's controls, and RSPnl3 was
                ' hidden at the top of this branch before RSPnl4 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ' The reset continues after the gap left for card 4. Without the card 5 to card 18
                ' blocks, a higher card selected earlier would stay highlighted.
                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ' Card 10's block in the card 4 branch. Row index 9 gives "10", which selects the
                ' branch that highlights this card. Here the card only receives its reset calls.
                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the reset list for the card 4 branch, seventeen blocks
                ' after card 4's highlight set.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl5 to RSPnl18, fourteen controls. Together with the three hidden at the
                ' start, that is seventeen hidden and one shown.
                Me.RSPnl5.Visible = False
                ' RSPnl5 to RSPnl18 are hidden after every label reset has run. Trace from row
                ' index 12: RSPnl13 was visible and is hidden in this list, and card 13's labels
                ' were reset in its block above.
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' RSPnl18 is the last line of the card 4 branch. Like every branch, it ends with
                ' seventeen RSPnl controls hidden and one shown.
                Me.RSPnl18.Visible = False
            ' Row index 4. Four RSPnl controls are hidden before this card and thirteen after it.
            Case "5"
                ' Hide RSPnl1 to RSPnl4 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                ' RSPnl5 is shown after RSPnl1 to RSPnl4 are hidden. Row index 4 gives "5" and
                ' reaches this branch.
                Me.RSPnl5.Visible = True
                ' The highlight set for card 5.
                ClsCores.CorFundo_Vermelho(RSPnl5)
                ' Card 5's name label gets its text call here. It gets CorTextos_Preto in the
                ' seventeen other branches.
                ClsCores.CorTextos_Branco(LblNomeEmpresa5)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa5)
                ClsCores.CorTextos_Branco(LblCodEmp5)
                ClsCores.CorFundo_Vermelho(LblCodEmp5)
                ClsCores.CorTextos_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa5)
                ' PBDelEmp5 completes the eight-call highlight set. The reset list that follows
                ' never names card 5's controls, so nothing later in the branch undoes these
                ' calls.
                ClsCores.CorFundo_Vermelho(PBDelEmp5)

                ' Reset seventeen cards. Card 5 is the only number missing from this list.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Its name label is LblNomeEmpresa, so a search for
                ' "LblNomeEmpresa1" finds card 1's code labels, not its name label.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ' Card 4's block is the last before the gap for card 5. Trace from row index 3:
                ' the card 4 branch ran last, and RSPnl4 was among the four hidden at the top.
                ' This block resets card 4's labels and PBDelEmp4.
                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ' Card 6's block resumes the list after the gap. Since reset calls run after
                ' highlight calls, a card 5 block placed here would cancel the highlight of the
                ' selected card while RSPnl5 stayed visible.
                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. The method holds no state between calls, so each selection
                ' resets all seventeen other cards whether or not they were highlighted.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl6 to RSPnl18, thirteen controls. Four plus thirteen hidden leaves
                ' RSPnl5 alone visible.
                Me.RSPnl6.Visible = False
                ' Thirteen hide lines for RSPnl6 to RSPnl18. Trace from row index 17: RSPnl18 was
                ' visible, is hidden here, and card 18's labels were reset just above.
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 5 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 5. Five RSPnl controls are hidden before this card and twelve after it.
            Case "6"
                ' Hide RSPnl1 to RSPnl5 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                ' RSPnl6 is shown after five hide lines. Row index 5 gives "6". Any RSPnl left
                ' visible by an earlier call among RSPnl1 to RSPnl5 is gone before this line runs.
                Me.RSPnl6.Visible = True
                ' The highlight set for card 6.
                ClsCores.CorFundo_Vermelho(RSPnl6)
                ' Card 6's name label pair. Each branch highlights exactly one name label, the one
                ' whose number matches the case text.
                ClsCores.CorTextos_Branco(LblNomeEmpresa6)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa6)
                ClsCores.CorTextos_Branco(LblCodEmp6)
                ClsCores.CorFundo_Vermelho(LblCodEmp6)
                ClsCores.CorTextos_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa6)
                ' PBDelEmp6 closes card 6's highlight set. Card 6's four controls do not appear
                ' again in this branch.
                ClsCores.CorFundo_Vermelho(PBDelEmp6)

                ' Reset every card except card 6. Resetting a card that was not highlighted has no
                ' visible effect, so the full list is safe to run on each selection.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block opens the seventeen-block reset list. Trace from row index 0:
                ' LblNomeEmpresa, LblCodEmp1, LblCodEmpresa1 and PBDelEmp1 carried the highlight
                ' calls. They are reset here, and RSPnl1 was hidden at the top.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ' Card 5's block is the last before the gap for card 6. Trace from row index 4:
                ' the card 5 branch ran last. This block resets card 5's controls, and RSPnl5 was
                ' hidden just before RSPnl6 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ' Card 7's block follows card 5's. The missing card 6 block keeps the reset calls
                ' from overriding the highlight applied above.
                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. After it, every label and PBDelEmp control except card 6's has
                ' received its reset calls in this run.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl7 to RSPnl18, twelve controls.
                Me.RSPnl7.Visible = False
                ' Twelve hide lines, RSPnl7 to RSPnl18. Trace from row index 10: RSPnl11 was
                ' visible and is hidden here. Its labels were reset in the card 11 block.
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 6 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 6. Six RSPnl controls are hidden before this card and eleven after it.
            Case "7"
                ' Hide RSPnl1 to RSPnl6 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                ' RSPnl7 is shown after six hide lines. Row index 6 gives "7". The six hide lines
                ' cover every lower RSPnl, so any one of them left visible by an earlier selection
                ' is hidden first.
                Me.RSPnl7.Visible = True
                ' The highlight set for card 7.
                ClsCores.CorFundo_Vermelho(RSPnl7)
                ' Card 7's name label pair. The label is named LblNomeEmpresa7, so it fits the
                ' numbered pattern that only card 1's name label breaks.
                ClsCores.CorTextos_Branco(LblNomeEmpresa7)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa7)
                ClsCores.CorTextos_Branco(LblCodEmp7)
                ClsCores.CorFundo_Vermelho(LblCodEmp7)
                ClsCores.CorTextos_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa7)
                ' PBDelEmp7 ends card 7's highlight set of eight calls.
                ClsCores.CorFundo_Vermelho(PBDelEmp7)

                ' Reset cards 1 to 6 and 8 to 18, seventeen in all.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 6: card 1's controls are
                ' reset here, and RSPnl1 was the first of the six hidden at the top of this
                ' branch.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ' Card 6's block is the last before the gap. Trace from row index 5: the card 6
                ' branch ran last. This block resets card 6's controls, and RSPnl6 was hidden
                ' before RSPnl7 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ' Card 8's block follows card 6's, leaving out card 7, the card highlighted above.
                ' Putting a card 7 block here would undo that highlight while RSPnl7 stayed
                ' visible.
                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. Whatever card the previous call left highlighted, its block ran
                ' somewhere in this list, except when it was card 7 itself.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl8 to RSPnl18, eleven controls. Six plus eleven hidden leaves RSPnl7
                ' alone visible.
                Me.RSPnl8.Visible = False
                ' Eleven hide lines, RSPnl8 to RSPnl18. Trace from row index 14: RSPnl15 was
                ' visible and is hidden here. Card 15's labels were reset in their block above.
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 7 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 7. Seven RSPnl controls are hidden before this card and ten after it.
            Case "8"
                ' Hide RSPnl1 to RSPnl7 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                ' RSPnl8 is shown after seven hide lines. Row index 7 gives "8".
                Me.RSPnl8.Visible = True
                ' The highlight set for card 8.
                ClsCores.CorFundo_Vermelho(RSPnl8)
                ' Card 8's name label pair. Each label gets both calls here and both reset calls
                ' in the other branches.
                ClsCores.CorTextos_Branco(LblNomeEmpresa8)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa8)
                ClsCores.CorTextos_Branco(LblCodEmp8)
                ClsCores.CorFundo_Vermelho(LblCodEmp8)
                ClsCores.CorTextos_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa8)
                ' PBDelEmp8 closes card 8's highlight set. No later statement in this branch names
                ' card 8's controls.
                ClsCores.CorFundo_Vermelho(PBDelEmp8)

                ' Reset every card except card 8.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block starts the reset list. Each branch from 4 to 18 lists the blocks
                ' in ascending card order, skipping only its own card.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ' Card 7's block is the last before the gap. Trace from row index 6: the card 7
                ' branch ran last. This block resets card 7's controls, and RSPnl7 was hidden
                ' before RSPnl8 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ' Card 9's block follows card 7's. The absent card 8 block is what keeps card 8's
                ' highlight in place after the reset list runs.
                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the list. If the grid has fewer than eighteen rows, cards
                ' with no row are still reset on each selection, because the method never checks
                ' the row count.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl9 to RSPnl18, ten controls.
                Me.RSPnl9.Visible = False
                ' Ten hide lines, RSPnl9 to RSPnl18. Trace from row index 9: RSPnl10 was visible
                ' and is hidden here. Its labels were reset in the card 10 block above.
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 8 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 8. Eight RSPnl controls are hidden before this card and nine after it.
            Case "9"
                ' Hide RSPnl1 to RSPnl8 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                ' RSPnl9 is shown after eight hide lines. Row index 8 gives "9", the last
                ' one-digit case text.
                Me.RSPnl9.Visible = True
                ' The highlight set for card 9.
                ClsCores.CorFundo_Vermelho(RSPnl9)
                ' Card 9's name label pair. This is the last one-digit name label. From card 10 on
                ' the control names carry two digits.
                ClsCores.CorTextos_Branco(LblNomeEmpresa9)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa9)
                ClsCores.CorTextos_Branco(LblCodEmp9)
                ClsCores.CorFundo_Vermelho(LblCodEmp9)
                ClsCores.CorTextos_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa9)
                ' PBDelEmp9 ends card 9's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp9)

                ' Reset seventeen cards. Card 9 is skipped between the card 8 and card 10 blocks.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 8: card 1's controls get the
                ' reset calls here, and RSPnl1 was hidden in the first line of this branch.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ' Card 8's block is the last before the gap. Trace from row index 7: the card 8
                ' branch ran last. This block resets card 8's controls, and RSPnl8 was hidden
                ' before RSPnl9 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ' Card 10's block follows card 8's. Card 9 is left out so that its highlight
                ' survives.
                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. Nine RSPnl hide lines follow, and then the branch ends.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl10 to RSPnl18, nine controls. Eight plus nine hidden leaves RSPnl9
                ' alone visible.
                Me.RSPnl10.Visible = False
                ' Nine hide lines, RSPnl10 to RSPnl18. Trace from row index 16: RSPnl17 was
                ' visible and is hidden here. Its labels were reset in the card 17 block above.
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 9 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 9 gives the two-character text "10". The whole-string match keeps it apart
            ' from "1". Nine RSPnl controls are hidden before this card and eight after it.
            Case "10"
                ' Hide RSPnl1 to RSPnl9 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                ' RSPnl10 is shown after nine hide lines. Row index 9 gives "10". Select Case
                ' compares the whole text, so this branch is not reached for "1".
                Me.RSPnl10.Visible = True
                ' The highlight set for card 10.
                ClsCores.CorFundo_Vermelho(RSPnl10)
                ' Card 10's name label pair, the first highlight on a control with a two-digit
                ' number.
                ClsCores.CorTextos_Branco(LblNomeEmpresa10)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa10)
                ClsCores.CorTextos_Branco(LblCodEmp10)
                ClsCores.CorFundo_Vermelho(LblCodEmp10)
                ClsCores.CorTextos_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa10)
                ' PBDelEmp10 closes card 10's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp10)

                ' Reset every card except card 10.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. In the card 10 branch, cards 1 to 9 are reset before the gap and
                ' cards 11 to 18 after it, nine blocks and eight blocks.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ' Card 9's block is the last before the gap. Trace from row index 8: the card 9
                ' branch ran last. This block resets card 9's controls, and RSPnl9 was hidden
                ' before RSPnl10 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ' The reset resumes at card 11, after the gap left for card 10.
                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. The RSPnl hide list follows, eight lines long in this branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl11 to RSPnl18, eight controls.
                Me.RSPnl11.Visible = False
                ' Eight hide lines, RSPnl11 to RSPnl18. Trace from row index 11: RSPnl12 was
                ' visible and is hidden here. Card 12's labels were reset in their block above.
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 10 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 10. Ten RSPnl controls are hidden before this card and seven after it.
            Case "11"
                ' Hide RSPnl1 to RSPnl10 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                ' RSPnl11 is shown after ten hide lines. Row index 10 gives "11". That text
                ' matches only this case, not "1".
                Me.RSPnl11.Visible = True
                ' The highlight set for card 11.
                ClsCores.CorFundo_Vermelho(RSPnl11)
                ' Card 11's name label pair. After this branch runs, no other name label carries
                ' the highlight calls.
                ClsCores.CorTextos_Branco(LblNomeEmpresa11)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa11)
                ClsCores.CorTextos_Branco(LblCodEmp11)
                ClsCores.CorFundo_Vermelho(LblCodEmp11)
                ClsCores.CorTextos_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa11)
                ' PBDelEmp11 ends card 11's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp11)

                ' Reset cards 1 to 10 and 12 to 18.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 10: card 1's controls are
                ' reset here, and RSPnl1 was hidden at the top of this branch.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ' Card 10's block is the last before the gap. Trace from row index 9: the card 10
                ' branch ran last. This block resets card 10's controls, and RSPnl10 was hidden
                ' before RSPnl11 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ' Card 12's block follows card 10's. Leaving out card 11 keeps the highlight
                ' applied above.
                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the reset list for the card 11 branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl12 to RSPnl18, seven controls. Ten plus seven hidden leaves RSPnl11
                ' alone visible.
                Me.RSPnl12.Visible = False
                ' Seven hide lines, RSPnl12 to RSPnl18. Trace from row index 13: RSPnl14 was
                ' visible and is hidden here. Card 14's labels were reset in their block above.
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 11 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 11. Eleven RSPnl controls are hidden before this card and six after it.
            Case "12"
                ' Hide RSPnl1 to RSPnl11 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                ' RSPnl12 is shown after eleven hide lines. Row index 11 gives "12".
                Me.RSPnl12.Visible = True
                ' The highlight set for card 12.
                ClsCores.CorFundo_Vermelho(RSPnl12)
                ' Card 12's name label pair. The same label gets the reset pair in each of the
                ' other seventeen branches.
                ClsCores.CorTextos_Branco(LblNomeEmpresa12)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa12)
                ClsCores.CorTextos_Branco(LblCodEmp12)
                ClsCores.CorFundo_Vermelho(LblCodEmp12)
                ClsCores.CorTextos_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa12)
                ' PBDelEmp12 closes card 12's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp12)

                ' Reset every card except card 12.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Each branch's reset list has the same seventeen-block shape.
                ' Only the position of the gap moves, here between card 11 and card 13.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ' Card 11's block is the last before the gap. Trace from row index 10: the card 11
                ' branch ran last. This block resets card 11's controls, and RSPnl11 was hidden
                ' before RSPnl12 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ' Card 13's block follows card 11's. Card 12 has no block here, so its highlight
                ' stays.
                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. The hide list that follows covers the six RSPnl controls above
                ' card 12.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl13 to RSPnl18, six controls.
                Me.RSPnl13.Visible = False
                ' Six hide lines, RSPnl13 to RSPnl18. Trace from row index 15: RSPnl16 was visible
                ' and is hidden here. Card 16's labels were reset in their block above.
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 12 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 12. Twelve RSPnl controls are hidden before this card and five after it.
            Case "13"
                ' Hide RSPnl1 to RSPnl12 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                ' RSPnl13 is shown after twelve hide lines. Row index 12 gives "13".
                Me.RSPnl13.Visible = True
                ' The highlight set for card 13.
                ClsCores.CorFundo_Vermelho(RSPnl13)
                ' Card 13's name label pair.
                ClsCores.CorTextos_Branco(LblNomeEmpresa13)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa13)
                ClsCores.CorTextos_Branco(LblCodEmp13)
                ClsCores.CorFundo_Vermelho(LblCodEmp13)
                ClsCores.CorTextos_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa13)
                ' PBDelEmp13 ends card 13's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp13)

                ' Reset seventeen cards. Card 13 is skipped between the card 12 and card 14
                ' blocks.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 12: card 1's controls get
                ' the reset calls here, and RSPnl1 was hidden at the top.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ' Card 12's block is the last before the gap. Trace from row index 11: the card 12
                ' branch ran last. This block resets card 12's controls, and RSPnl12 was hidden
                ' before RSPnl13 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ' Card 14's block resumes the list after the gap.
                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the reset list for the card 13 branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl14 to RSPnl18, five controls. Twelve plus five hidden leaves RSPnl13
                ' alone visible.
                Me.RSPnl14.Visible = False
                ' Five hide lines, RSPnl14 to RSPnl18. Trace from row index 17: RSPnl18 was
                ' visible and is hidden here, and card 18 was reset just above.
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 13 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 13. Thirteen RSPnl controls are hidden before this card and four after it.
            Case "14"
                ' Hide RSPnl1 to RSPnl13 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                ' RSPnl14 is shown after thirteen hide lines. Row index 13 gives "14".
                Me.RSPnl14.Visible = True
                ' The highlight set for card 14.
                ClsCores.CorFundo_Vermelho(RSPnl14)
                ' Card 14's name label pair.
                ClsCores.CorTextos_Branco(LblNomeEmpresa14)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa14)
                ClsCores.CorTextos_Branco(LblCodEmp14)
                ClsCores.CorFundo_Vermelho(LblCodEmp14)
                ClsCores.CorTextos_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa14)
                ' PBDelEmp14 closes card 14's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp14)

                ' Reset every card except card 14.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Running this branch twice in a row, such as after a move to
                ' another column of row 13, sets the same Visible values again and repeats the
                ' same ClsCores calls.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ' Card 13's block is the last before the gap. Trace from row index 12: the card 13
                ' branch ran last. This block resets card 13's controls, and RSPnl13 was hidden
                ' before RSPnl14 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ' Card 15's block follows card 13's. Card 14 has no block here, so its highlight
                ' stays.
                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. Four hide lines follow.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl15 to RSPnl18, four controls.
                Me.RSPnl15.Visible = False
                ' Four hide lines, RSPnl15 to RSPnl18. Trace from row index 15: RSPnl16 was
                ' visible and is hidden here. Its labels were reset in the card 16 block above.
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' This ends the card 14 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 14. Fourteen RSPnl controls are hidden before this card and three after
            ' it.
            Case "15"
                ' Hide RSPnl1 to RSPnl14 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                ' RSPnl15 is shown after fourteen hide lines. Row index 14 gives "15".
                Me.RSPnl15.Visible = True
                ' The highlight set for card 15.
                ClsCores.CorFundo_Vermelho(RSPnl15)
                ' Card 15's name label pair.
                ClsCores.CorTextos_Branco(LblNomeEmpresa15)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa15)
                ClsCores.CorTextos_Branco(LblCodEmp15)
                ClsCores.CorFundo_Vermelho(LblCodEmp15)
                ClsCores.CorTextos_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa15)
                ' PBDelEmp15 ends card 15's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp15)

                ' Reset cards 1 to 14 and 16 to 18.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 14: card 1's controls are
                ' reset here, and RSPnl1 was hidden at the top of this branch.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ' Card 14's block is the last before the gap. Trace from row index 13: the card 14
                ' branch ran last. This block resets card 14's controls, and RSPnl14 was hidden
                ' before RSPnl15 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ' Card 16's block follows card 14's. Card 15 has no block here, so its highlight
                ' stays.
                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block ends the reset list for the card 15 branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl16 to RSPnl18, three controls. Fourteen plus three hidden leaves
                ' RSPnl15 alone visible.
                Me.RSPnl16.Visible = False
                ' RSPnl17 is the second of three hide lines. Trace from row index 16: RSPnl17 was
                ' visible, this line hides it, and card 17's labels were reset in their block
                ' above.
                Me.RSPnl17.Visible = False
                ' This ends the card 15 branch. Control passes to EditAllIn.
                Me.RSPnl18.Visible = False
            ' Row index 15. Fifteen RSPnl controls are hidden before this card and two after it.
            Case "16"
                ' Hide RSPnl1 to RSPnl15 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                ' RSPnl16 is shown after fifteen hide lines. Row index 15 gives "16".
                Me.RSPnl16.Visible = True
                ' The highlight set for card 16.
                ClsCores.CorFundo_Vermelho(RSPnl16)
                ' Card 16's name label pair.
                ClsCores.CorTextos_Branco(LblNomeEmpresa16)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa16)
                ClsCores.CorTextos_Branco(LblCodEmp16)
                ClsCores.CorFundo_Vermelho(LblCodEmp16)
                ClsCores.CorTextos_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa16)
                ' PBDelEmp16 closes card 16's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp16)

                ' Reset every card except card 16.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Near the end of the case list, most of each branch's visibility
                ' lines come before the show line rather than after it. Here fifteen come before
                ' and two after.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ' Card 15's block is the last before the gap. Trace from row index 14: the card 15
                ' branch ran last. This block resets card 15's controls, and RSPnl15 was hidden
                ' before RSPnl16 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ' Card 17's block follows card 15's. Card 16 has no block here, so its highlight
                ' stays.
                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(PBDelEmp17)

                ' Card 18's block. Two hide lines follow.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' Hide RSPnl17 and RSPnl18.
                Me.RSPnl17.Visible = False
                ' This hides RSPnl18, the second of the two hide lines and the last statement of
                ' the card 16 branch. Trace from row index 17: RSPnl18 was visible and is hidden
                ' here.
                Me.RSPnl18.Visible = False
            ' Row index 16. Sixteen RSPnl controls are hidden before this card and one after it.
            Case "17"
                ' Hide RSPnl1 to RSPnl16 first.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                ' RSPnl17 is shown after sixteen hide lines. Row index 16 gives "17".
                Me.RSPnl17.Visible = True
                ' The highlight set for card 17.
                ClsCores.CorFundo_Vermelho(RSPnl17)
                ' Card 17's name label pair.
                ClsCores.CorTextos_Branco(LblNomeEmpresa17)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa17)
                ClsCores.CorTextos_Branco(LblCodEmp17)
                ClsCores.CorFundo_Vermelho(LblCodEmp17)
                ClsCores.CorTextos_Branco(LblCodEmpresa17)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa17)
                ' PBDelEmp17 ends card 17's highlight set.
                ClsCores.CorFundo_Vermelho(PBDelEmp17)

                ' Reset every card except card 17. Card 18 is reset in the last block after the
                ' gap.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block. Trace from row index 0 to row index 16: card 1's controls are
                ' reset here, and RSPnl1 was the first of the sixteen hidden at the top.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ' Card 16's block is the last before the gap. Trace from row index 15: the card 16
                ' branch ran last. This block resets card 16's controls, and RSPnl16 was hidden
                ' before RSPnl17 was shown.
                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ' Card 18's block is the only one after the gap. Trace from row index 17: the card
                ' 18 branch ran last. These seven calls reset its labels and PBDelEmp18, and the
                ' line below hides RSPnl18.
                ClsCores.CorTextos_Preto(LblNomeEmpresa18)
                ClsCores.CorFundo_Branco(LblNomeEmpresa18)
                ClsCores.CorTextos_Preto(LblCodEmp18)
                ClsCores.CorFundo_Branco(LblCodEmp18)
                ClsCores.CorTextos_Preto(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Branco(PBDelEmp18)

                ' RSPnl18 is the only higher control, so one hide line completes the seventeen.
                Me.RSPnl18.Visible = False
            ' Row index 17, the last card. All seventeen other RSPnl controls are hidden before
            ' this card, so this branch has no hide lines after the reset.
            Case "18"
                ' Hide RSPnl1 to RSPnl17 before RSPnl18 is shown.
                Me.RSPnl1.Visible = False
                Me.RSPnl2.Visible = False
                Me.RSPnl3.Visible = False
                Me.RSPnl4.Visible = False
                Me.RSPnl5.Visible = False
                Me.RSPnl6.Visible = False
                Me.RSPnl7.Visible = False
                Me.RSPnl8.Visible = False
                Me.RSPnl9.Visible = False
                Me.RSPnl10.Visible = False
                Me.RSPnl11.Visible = False
                Me.RSPnl12.Visible = False
                Me.RSPnl13.Visible = False
                Me.RSPnl14.Visible = False
                Me.RSPnl15.Visible = False
                Me.RSPnl16.Visible = False
                Me.RSPnl17.Visible = False
                ' RSPnl18 is shown after seventeen hide lines. It is the last visibility statement
                ' in the branch, so no trailing hide list follows.
                Me.RSPnl18.Visible = True
                ' The highlight set for card 18.
                ClsCores.CorFundo_Vermelho(RSPnl18)
                ' Card 18's name label pair. Row index 17 gives "18", the highest case text in the
                ' Select.
                ClsCores.CorTextos_Branco(LblNomeEmpresa18)
                ClsCores.CorFundo_Vermelho(LblNomeEmpresa18)
                ClsCores.CorTextos_Branco(LblCodEmp18)
                ClsCores.CorFundo_Vermelho(LblCodEmp18)
                ClsCores.CorTextos_Branco(LblCodEmpresa18)
                ClsCores.CorFundo_Vermelho(LblCodEmpresa18)
                ' PBDelEmp18 closes the highlight set for the last card.
                ClsCores.CorFundo_Vermelho(PBDelEmp18)

                ' Reset cards 1 to 17. Nothing follows the card 17 block, because card 18 is the
                ' one highlighted.
                ClsCores.CorTextos_Preto(LblNomeEmpresa)
                ' Card 1's block starts the reset list. In this branch all seventeen blocks come
                ' before the gap, because card 18 is the highest card.
                ClsCores.CorFundo_Branco(LblNomeEmpresa)
                ClsCores.CorTextos_Preto(LblCodEmp1)
                ClsCores.CorFundo_Branco(LblCodEmp1)
                ClsCores.CorTextos_Preto(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(LblCodEmpresa1)
                ClsCores.CorFundo_Branco(PBDelEmp1)

                ClsCores.CorTextos_Preto(LblNomeEmpresa2)
                ClsCores.CorFundo_Branco(LblNomeEmpresa2)
                ClsCores.CorTextos_Preto(LblCodEmp2)
                ClsCores.CorFundo_Branco(LblCodEmp2)
                ClsCores.CorTextos_Preto(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(LblCodEmpresa2)
                ClsCores.CorFundo_Branco(PBDelEmp2)

                ClsCores.CorTextos_Preto(LblNomeEmpresa3)
                ClsCores.CorFundo_Branco(LblNomeEmpresa3)
                ClsCores.CorTextos_Preto(LblCodEmp3)
                ClsCores.CorFundo_Branco(LblCodEmp3)
                ClsCores.CorTextos_Preto(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(LblCodEmpresa3)
                ClsCores.CorFundo_Branco(PBDelEmp3)

                ClsCores.CorTextos_Preto(LblNomeEmpresa4)
                ClsCores.CorFundo_Branco(LblNomeEmpresa4)
                ClsCores.CorTextos_Preto(LblCodEmp4)
                ClsCores.CorFundo_Branco(LblCodEmp4)
                ClsCores.CorTextos_Preto(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(LblCodEmpresa4)
                ClsCores.CorFundo_Branco(PBDelEmp4)

                ClsCores.CorTextos_Preto(LblNomeEmpresa5)
                ClsCores.CorFundo_Branco(LblNomeEmpresa5)
                ClsCores.CorTextos_Preto(LblCodEmp5)
                ClsCores.CorFundo_Branco(LblCodEmp5)
                ClsCores.CorTextos_Preto(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(LblCodEmpresa5)
                ClsCores.CorFundo_Branco(PBDelEmp5)

                ClsCores.CorTextos_Preto(LblNomeEmpresa6)
                ClsCores.CorFundo_Branco(LblNomeEmpresa6)
                ClsCores.CorTextos_Preto(LblCodEmp6)
                ClsCores.CorFundo_Branco(LblCodEmp6)
                ClsCores.CorTextos_Preto(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(LblCodEmpresa6)
                ClsCores.CorFundo_Branco(PBDelEmp6)

                ClsCores.CorTextos_Preto(LblNomeEmpresa7)
                ClsCores.CorFundo_Branco(LblNomeEmpresa7)
                ClsCores.CorTextos_Preto(LblCodEmp7)
                ClsCores.CorFundo_Branco(LblCodEmp7)
                ClsCores.CorTextos_Preto(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(LblCodEmpresa7)
                ClsCores.CorFundo_Branco(PBDelEmp7)

                ClsCores.CorTextos_Preto(LblNomeEmpresa8)
                ClsCores.CorFundo_Branco(LblNomeEmpresa8)
                ClsCores.CorTextos_Preto(LblCodEmp8)
                ClsCores.CorFundo_Branco(LblCodEmp8)
                ClsCores.CorTextos_Preto(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(LblCodEmpresa8)
                ClsCores.CorFundo_Branco(PBDelEmp8)

                ClsCores.CorTextos_Preto(LblNomeEmpresa9)
                ClsCores.CorFundo_Branco(LblNomeEmpresa9)
                ClsCores.CorTextos_Preto(LblCodEmp9)
                ClsCores.CorFundo_Branco(LblCodEmp9)
                ClsCores.CorTextos_Preto(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(LblCodEmpresa9)
                ClsCores.CorFundo_Branco(PBDelEmp9)

                ClsCores.CorTextos_Preto(LblNomeEmpresa10)
                ClsCores.CorFundo_Branco(LblNomeEmpresa10)
                ClsCores.CorTextos_Preto(LblCodEmp10)
                ClsCores.CorFundo_Branco(LblCodEmp10)
                ClsCores.CorTextos_Preto(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(LblCodEmpresa10)
                ClsCores.CorFundo_Branco(PBDelEmp10)

                ClsCores.CorTextos_Preto(LblNomeEmpresa11)
                ClsCores.CorFundo_Branco(LblNomeEmpresa11)
                ClsCores.CorTextos_Preto(LblCodEmp11)
                ClsCores.CorFundo_Branco(LblCodEmp11)
                ClsCores.CorTextos_Preto(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(LblCodEmpresa11)
                ClsCores.CorFundo_Branco(PBDelEmp11)

                ClsCores.CorTextos_Preto(LblNomeEmpresa12)
                ClsCores.CorFundo_Branco(LblNomeEmpresa12)
                ClsCores.CorTextos_Preto(LblCodEmp12)
                ClsCores.CorFundo_Branco(LblCodEmp12)
                ClsCores.CorTextos_Preto(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(LblCodEmpresa12)
                ClsCores.CorFundo_Branco(PBDelEmp12)

                ClsCores.CorTextos_Preto(LblNomeEmpresa13)
                ClsCores.CorFundo_Branco(LblNomeEmpresa13)
                ClsCores.CorTextos_Preto(LblCodEmp13)
                ClsCores.CorFundo_Branco(LblCodEmp13)
                ClsCores.CorTextos_Preto(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(LblCodEmpresa13)
                ClsCores.CorFundo_Branco(PBDelEmp13)

                ClsCores.CorTextos_Preto(LblNomeEmpresa14)
                ClsCores.CorFundo_Branco(LblNomeEmpresa14)
                ClsCores.CorTextos_Preto(LblCodEmp14)
                ClsCores.CorFundo_Branco(LblCodEmp14)
                ClsCores.CorTextos_Preto(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(LblCodEmpresa14)
                ClsCores.CorFundo_Branco(PBDelEmp14)

                ClsCores.CorTextos_Preto(LblNomeEmpresa15)
                ClsCores.CorFundo_Branco(LblNomeEmpresa15)
                ClsCores.CorTextos_Preto(LblCodEmp15)
                ClsCores.CorFundo_Branco(LblCodEmp15)
                ClsCores.CorTextos_Preto(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(LblCodEmpresa15)
                ClsCores.CorFundo_Branco(PBDelEmp15)

                ' Card 16's block. Trace from row index 15: the card 16 branch ran last. This
                ' block resets card 16's controls, and RSPnl16 was among the seventeen hidden at
                ' the top.
                ClsCores.CorTextos_Preto(LblNomeEmpresa16)
                ClsCores.CorFundo_Branco(LblNomeEmpresa16)
                ClsCores.CorTextos_Preto(LblCodEmp16)
                ClsCores.CorFundo_Branco(LblCodEmp16)
                ClsCores.CorTextos_Preto(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(LblCodEmpresa16)
                ClsCores.CorFundo_Branco(PBDelEmp16)

                ' Card 17's block. Trace from row index 16: the card 17 branch ran last. This
                ' block resets card 17's labels and PBDelEmp17, and RSPnl17 was hidden at the top
                ' of this branch.
                ClsCores.CorTextos_Preto(LblNomeEmpresa17)
                ClsCores.CorFundo_Branco(LblNomeEmpresa17)
                ClsCores.CorTextos_Preto(LblCodEmp17)
                ClsCores.CorFundo_Branco(LblCodEmp17)
                ClsCores.CorTextos_Preto(LblCodEmpresa17)
                ClsCores.CorFundo_Branco(LblCodEmpresa17)
                ' PBDelEmp17's reset is the last statement of the card 18 branch and of the Select
                ' Case. With no hide list to follow, control goes straight to EditAllIn.
                ClsCores.CorFundo_Branco(PBDelEmp17)

        End Select
        ' Runs after the Select for every row, including a row index of 18 or more that matched no
        ' case and changed no card.
        EditAllIn()
        ' Always returns Nothing. The String result says nothing about the selected row, so a
        ' caller that needs the selection must read DGVEmpresas itself.
        Return Nothing
    End Function

End Class
