Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies entry 19 of the selected category's list into the boxes of the selected row, then
    ''' clears the category selection. Both choices are If/ElseIf chains, so one click writes to at
    ''' most one row from one list.
    ''' </summary>
    Private Sub Button_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_29.Click

        ' This call comes before any flag is tested, so it runs on every click, including clicks
        ' where no category or row matches and nothing is copied.
        effacerButtons_10()
        ' The visibility is set to False outright rather than toggled, and nothing later in this
        ' handler sets it back to True.
        BT_retour.Visible = False

        ' If several category flags are set, they are checked in this order: screed, slab,
        ' insulation, covering, ground. If none is set, nothing is copied, but the button is still
        ' hidden and the reset at the end still runs.
        If ChapeSelec Then
            ' The screed, slab, insulation and covering branches cover rows 1 to 8 only. If only
            ' B9 is set, these branches copy nothing.
            If B1 Then
                ' Every branch reads the same fixed entry 19 of its list. That entry must be
                ' present in whichever list is selected when the button is clicked.
                TB_typecomp_1.Text = Liste_Chape_Interm(19).TypeMat
                ' The field names cross over here. TypeMat fills the typecomp box and Nom fills
                ' the typemat box. Any new row block has to keep this same pairing so that its
                ' boxes match the other rows.
                TB_typemat_1.Text = Liste_Chape_Interm(19).Nom
                ' Epbase goes to the thickness box and lambda to the conductivity box. The same
                ' four-field pattern repeats in every row block of the screed, slab, insulation
                ' and covering branches.
                TB_ep_1.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(19).lambda
            ElseIf B2 Then
                ' Each row block differs from the others only in the numeric suffix of its boxes.
                ' To change the field mapping, every block must be edited. That is 4 categories ×
                ' 8 rows × 4 fields = 128 assignments, plus 8 × 3 = 24 in the ground branch, for
                ' 152 in all.
                TB_typecomp_2.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(19).Nom
                TB_ep_2.Text = Liste_Chape_Interm(19).Epbase
                ' Because the row tests form an ElseIf chain, the lowest-numbered set flag wins.
                ' For example, if B2 and B5 are both True, only the row 2 boxes are written and
                ' row 5 keeps its old text.
                TB_lambda_2.Text = Liste_Chape_Interm(19).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(19).Nom
                TB_ep_3.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(19).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(19).Nom
                TB_ep_4.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(19).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(19).Nom
                TB_ep_5.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(19).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(19).Nom
                TB_ep_6.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(19).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(19).Nom
                TB_ep_7.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(19).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Chape_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(19).Nom
                TB_ep_8.Text = Liste_Chape_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(19).lambda
            End If

        ElseIf DalleSelec Then
            ' This branch is reached only when ChapeSelec is False. If ChapeSelec and DalleSelec
            ' are both True, only the screed entry is copied. Both flags are then cleared at the
            ' end, so the slab choice is dropped.
            If B1 Then
                ' This reads index 19 of the slab list, which is a separate list from the screed
                ' list. Each list needs its own entry at that index for its branch to work.
                TB_typecomp_1.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(19).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(19).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(19).lambda
            End If

        ElseIf IsoSelec Then
            ' This branch is reached only when neither the screed flag nor the slab flag is set.
            ' Its row tests use the same order, B1 first, as the branches above.
            If B1 Then
                ' The row blocks here copy from the insulation list with the same four-field
                ' mapping, so a row filled from this branch looks like one filled from any other
                ' non-ground category.
                TB_typecomp_1.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(19).Nom
                TB_ep_1.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(19).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(19).Nom
                TB_ep_2.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(19).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(19).Nom
                TB_ep_3.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(19).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(19).Nom
                TB_ep_4.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(19).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(19).Nom
                TB_ep_5.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(19).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(19).Nom
                TB_ep_6.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(19).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(19).Nom
                TB_ep_7.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(19).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(19).Nom
                TB_ep_8.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(19).lambda
            End If

        ElseIf RevetSelec Then
            ' This is the last branch that tests B1. It runs only when ChapeSelec, DalleSelec and
            ' IsoSelec are all False and RevetSelec is True.
            If B1 Then
                ' These blocks read index 19 of the covering list and fill the same typecomp,
                ' typemat, ep and lambda boxes as the other branches for rows 1 to 8.
                TB_typecomp_1.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(19).Nom
                TB_ep_1.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(19).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(19).Nom
                TB_ep_2.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(19).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(19).Nom
                TB_ep_3.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(19).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(19).Nom
                TB_ep_4.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(19).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(19).Nom
                TB_ep_5.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(19).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(19).Nom
                TB_ep_6.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(19).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(19).Nom
                TB_ep_7.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(19).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(19).Nom
                TB_ep_8.Text = Liste_Revet_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(19).lambda
            End If

        ElseIf SolSelec Then

            ' The ground branch works on rows 2 to 9 rather than 1 to 8, so a set B1 copies
            ' nothing here. It leaves the thickness box untouched and copies only type, name and
            ' conductivity.
            If B2 Then
                ' B2 is the first flag tested in this branch, so the selected row can differ from
                ' the other branches. With B1 and B2 both True, the screed branch writes row 1,
                ' but this branch writes row 2.
                TB_typecomp_2.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(19).Nom
                ' No thickness is assigned in this block. The row's ep box keeps whatever text it
                ' held before, which may be left over from an earlier copy from another list,
                ' beside the new name and conductivity.
                TB_lambda_2.Text = Liste_Sol_Interm(19).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(19).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(19).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(19).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(19).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(19).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(19).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(19).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(19).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(19).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(19).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(19).Nom
                ' As in the other branches, at most one of these ground row blocks runs per click,
                ' even when several B flags are True.
                TB_lambda_8.Text = Liste_Sol_Interm(19).lambda
            ElseIf B9 Then
                ' Row 9 appears only in this branch. Clicking with B9 set and any category other
                ' than ground leaves every box unchanged.
                TB_typecomp_9.Text = Liste_Sol_Interm(19).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(19).Nom
                ' Only the type, name and conductivity boxes of row 9 are written. The thickness
                ' box for that row is not touched here.
                TB_lambda_9.Text = Liste_Sol_Interm(19).lambda
            End If

        End If

        ' This runs after every click, even when no category or row flag matched. Only the
        ' category flags are cleared here. B1 to B9 keep their values, so the same row stays
        ' targeted on the next click unless something else resets them.
        Dispo = True
        ' After these flags are cleared, a second click that comes without a new category being
        ' chosen falls through every branch and copies nothing. It still runs the calls and the
        ' visibility change at the top.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' None of these five assignments reads another flag, so their order does not matter. Every
        ' category flag is False when the handler returns.
        SolSelec = False
    End Sub

End Class
