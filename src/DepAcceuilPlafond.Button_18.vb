Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Button_18 by copying the ninth entry (index 8) of the list for the chosen category
    ''' into the chosen layer row. Each list used here must hold at least nine entries.
    ''' </summary>
    Private Sub Button_18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_18.Click
        ' effacerButtons_10 is called before any flag is read or written. Whatever it does
        ' therefore happens on every click, including clicks that end up filling no row and clicks
        ' where a list turns out to be too short.
        effacerButtons_10()

        ' Hidden before any row is filled. It stays hidden even when no category or row flag is
        ' set.
        BT_retour.Visible = False
        ' The facing block is checked first, so its values are the first to be overwritten when a
        ' later category flag is also True. For example, with ParementSelec and RevetSelec both
        ' True and B4 set, row 4 first takes the facing entry and then ends with the covering
        ' entry.
        If ParementSelec Then
            ' Within a category the row flags are tested as an ElseIf chain. Only the
            ' lowest-numbered True flag among B1 to B9 gets its row filled. If none is True, no
            ' text box changes, but the back button is still hidden and the category flags are
            ' still cleared.
            If B1 Then
                ' TypeMat goes into the typecomp box and Nom into the typemat box. The same
                ' pairing is used in every row and category, so any code that reads these boxes
                ' back relies on it.
                TB_typecomp_1.Text = Liste_Parement_Interm(8).TypeMat
                ' Every field in a row is read from index 8 of the same list. A row therefore
                ' never mixes fields taken from different entries or different categories within
                ' one block.
                TB_typemat_1.Text = Liste_Parement_Interm(8).Nom
                ' Epbase is copied into the ep box as it is. Nothing here converts units, rounds
                ' it or checks its range, so the box shows whatever value the entry holds.
                TB_ep_1.Text = Liste_Parement_Interm(8).Epbase
                ' After this line, row 1 holds all four fields of entry 8. Rows 2 to 9 are not
                ' touched in this pass, even if their flags are True too.
                TB_lambda_1.Text = Liste_Parement_Interm(8).lambda
            ElseIf B2 Then
                ' This branch is reached only when B1 is False. For example, if B2 and B7 are both
                ' True and B1 is False, row 2 gets entry 8 and row 7 keeps its previous text.
                TB_typecomp_2.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(8).Nom
                TB_ep_2.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(8).lambda
            ElseIf B3 Then
                ' The row number comes only from which flag is tested, not from the list. Row 3
                ' gets the same entry 8 that rows 1 and 2 would have received.
                TB_typecomp_3.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(8).Nom
                TB_ep_3.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(8).Nom
                TB_ep_4.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(8).Nom
                TB_ep_5.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(8).Nom
                TB_ep_6.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(8).Nom
                TB_ep_7.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(8).Nom
                TB_ep_8.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(8).lambda
            ElseIf B9 Then
                ' B9 is the last test. When all nine row flags are False, the chain falls through
                ' without evaluating the list index at all. A list with fewer than nine entries
                ' then causes no failure, because the index is read only when some row flag is
                ' True.
                TB_typecomp_9.Text = Liste_Parement_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(8).Nom
                TB_ep_9.Text = Liste_Parement_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(8).lambda
            End If
        End If
        ' The four category checks are separate If blocks, not ElseIf. If more than one category
        ' flag is True, each matching block writes the same row in turn. The last one wins, in the
        ' order facing, slab, insulation, covering.
        If DalleSelec Then
            ' The slab block repeats the same row precedence with Liste_Dalle_Interm. If
            ' DalleSelec is the only category flag set, this block is the sole writer for the
            ' chosen row.
            If B1 Then
                ' For example, with DalleSelec and B1 True, the four row-1 boxes take TypeMat,
                ' Nom, Epbase and lambda of Liste_Dalle_Interm(8). This overwrites anything the
                ' facing block wrote to row 1 just before, if ParementSelec was also True.
                TB_typecomp_1.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(8).lambda
            ElseIf B9 Then
                ' Row 9 is filled here only when B1 to B8 are all False. The row-9 boxes are
                ' therefore the least likely to change when several row flags are left set.
                TB_typecomp_9.Text = Liste_Dalle_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(8).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(8).lambda
            End If
        End If
        ' For example, with ParementSelec and IsoSelec both True and B2 set, row 2 is written
        ' twice in this click: first with the facing entry, then with the insulation entry, and
        ' only the second stays visible. If RevetSelec is also True, the insulation values are
        ' replaced in turn.
        If IsoSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(8).Nom
                TB_ep_1.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(8).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(8).Nom
                TB_ep_2.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(8).Nom
                TB_ep_3.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(8).Nom
                TB_ep_4.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(8).Nom
                TB_ep_5.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(8).Nom
                TB_ep_6.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(8).Nom
                TB_ep_7.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(8).Nom
                TB_ep_8.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(8).lambda
            ElseIf B9 Then
                ' Same field mapping as the other rows. A category block runs its whole chain even
                ' when an earlier block already wrote the same row.
                TB_typecomp_9.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(8).Nom
                TB_ep_9.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(8).lambda
            End If
        End If
        ' The covering block runs last. When RevetSelec is True, its entry 8 is what remains in
        ' the lowest-numbered selected row, whichever other category flags are also set.
        If RevetSelec Then
            If B1 Then
                ' Only here can a covering value survive to the end of the click. Rows written by
                ' earlier blocks for other categories keep those values only when RevetSelec is
                ' False.
                TB_typecomp_1.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(8).Nom
                TB_ep_1.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(8).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(8).Nom
                TB_ep_2.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(8).Nom
                TB_ep_3.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(8).Nom
                TB_ep_4.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(8).Nom
                TB_ep_5.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(8).Nom
                TB_ep_6.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(8).Nom
                TB_ep_7.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(8).Nom
                TB_ep_8.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(8).lambda
            ElseIf B9 Then
                ' If B9 is the only row flag set, this is the last write of the click. Row 9 then
                ' ends with the covering entry, and rows 1 to 8 keep their text.
                TB_typecomp_9.Text = Liste_Revet_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(8).Nom
                TB_ep_9.Text = Liste_Revet_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(8).lambda
            End If
        End If

        ' Marks the form as available again and clears every category flag. A second click then
        ' writes nothing until a category is chosen again. B1 to B9 are not reset here, so the
        ' previously chosen row stays selected.
        Dispo = True
        ' If any list access above throws because that list has fewer than nine entries, these
        ' lines are never reached. The category flags stay True and Dispo keeps its previous
        ' value, while BT_retour has already been hidden. The next click then tries the same lists
        ' again.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        ' Nothing later in this method reads any flag, so the order of these four assignments has
        ' no effect on this click. What matters is only that all four are False when the handler
        ' returns normally.
        RevetSelec = False
    End Sub
End Class
