Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these lists is read only at index 2, so any list in use must hold at least three
    ''' items. With fewer items, ArgumentOutOfRangeException is thrown. A list that was never
    ''' assigned is Nothing and throws NullReferenceException.
    ''' </summary>





    ''' <summary>
    ''' Copies TypeMat, Nom, Epbase and lambda of the item at index 2 of the active layer's list
    ''' into one numbered row of boxes. It then marks Dispo True and clears all five layer flags.
    ''' Example: with DalleSelec and B3 True, Liste_Dalle_Interm.Item(2) fills TB_typecomp_3,
    ''' TB_typemat_3, TB_ep_3 and TB_lambda_3.
    ''' </summary>
    Private Sub Button_12_Click(sender As System.Object, e As System.EventArgs) Handles Button_12.Click
        ' Both of these steps run before any list lookup. They take effect even when no flag is
        ' set, and even when a lookup throws.
        effacerButtons_10()
        ' No line in this method sets BT_retour back to True, so every click leaves it hidden,
        ' including a click on which no layer or row flag matches and nothing is copied.
        BT_retour.Visible = False
        ' Every branch below reads only Item(2). Items 0 and 1 are never copied, whatever the row
        ' or layer.
        If ChapeSelec = True Then
            ' Row flags are tested from B1 upward, and the first True one wins. Example: with
            ' ChapeSelec set, B1 False, and both B2 and B4 True, only the row 2 boxes receive
            ' Liste_Chape_Interm.Item(2); row 4 keeps its text.
            If B1 = True Then
                ' A short or unassigned list throws on the first Item(2) read of a branch. Nothing
                ' in the branch alters the list, so the three later reads succeed whenever the
                ' first does, and a row ends with all four boxes updated or none.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm.Item(2).Nom
                ' Epbase and lambda are assigned straight to Text with no formatting call, so each
                ' box shows the value exactly as the assignment turns it into text.
                TB_ep_1.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B2 = True Then
                ' Reached only when B1 is False. Each row branch repeats the same four fields and
                ' differs only in the box suffix, so a change to which fields are copied has to be
                ' made in every one of them.
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_2.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_3.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_4.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_5.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_6.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_7.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(2).lambda
            ElseIf B8 = True Then
                ' B8 ends the Chape chain, and there is no B9 branch for this layer. Example:
                ' ChapeSelec with only B9 True copies nothing, yet Dispo still becomes True and
                ' ChapeSelec is cleared below.
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(2).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(2).Nom
                TB_ep_8.Text = Liste_Chape_Interm.Item(2).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm.Item(2).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False, because the layer checks form one ElseIf
            ' chain. The row layout matches the Chape block, and only the source list changes.
            ' Example: DalleSelec and B6 True copy Liste_Dalle_Interm.Item(2) into TB_typecomp_6,
            ' TB_typemat_6, TB_ep_6 and TB_lambda_6.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(2).lambda
            ElseIf B8 = True Then
                ' As in the Chape block, B8 is the last row this layer can fill, and a lone B9
                ' leaves every box unchanged.
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(2).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(2).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(2).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(2).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Reached only when ChapeSelec and DalleSelec are both False. Example: with DalleSelec
            ' and IsoSelec both True, the Dalle block above runs and Liste_Iso_Interm is never
            ' read. Both flags are still cleared at the end, so the Iso choice is lost.
            If B1 = True Then
                ' TypeMat goes into the TB_typecomp box and Nom into the TB_typemat box in every
                ' block, so changing that pairing means repeating the change in each of them.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(2).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(2).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(2).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(2).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(2).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Reached only when the Chape, Dalle and Iso flags are all False. A Liste_Revet_Interm
            ' shorter than three items throws here only if RevetSelec is the first True layer flag
            ' and one of B1 to B8 is True; otherwise this list is never touched.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(2).Epbase
                ' Revet, like Chape, Dalle and Iso, has a B1 branch, so row 1 can take an item
                ' from any of these four lists but never from Liste_Sol_Interm.
                TB_lambda_1.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(2).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(2).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(2).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(2).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(2).lambda
            End If
        ElseIf SolSelec = True Then
            ' If B1 is the only row flag set, nothing is written for SolSelec, but the resets
            ' below still run.
            If B2 = True Then
                ' Only three boxes are written for this layer. TB_ep_2 is not assigned, so it
                ' keeps whatever text it held before, for example an Epbase copied earlier from
                ' another layer into row 2.
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(2).Nom
                ' lambda is the last field copied for Sol rows. The row's TB_ep box is left
                ' untouched on every Sol branch, from B2 to B9 alike.
                TB_lambda_2.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_3.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_4.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_5.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_6.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_7.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_8.Text = Liste_Sol_Interm.Item(2).lambda
            ElseIf B9 = True Then
                ' B9 is checked last, so row 9 is filled only when B2 to B8 are all False. No
                ' other layer in this method writes the row 9 boxes.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(2).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(2).Nom
                TB_lambda_9.Text = Liste_Sol_Interm.Item(2).lambda
            End If
        End If
        ' These resets are reached only if no lookup threw. If Item(2) fails, the layer flag stays
        ' set and Dispo is unchanged, yet BT_retour is already hidden and effacerButtons_10 has
        ' already run. When no layer flag was set, nothing was copied, but Dispo still becomes
        ' True here. B1 to B9 are left as they were, so the next click writes to the same row
        ' unless another row flag is set first.
        Dispo = True
        ' All five layer flags are cleared, not just the one that was used, so a state with
        ' several flags True is fully reset. Example: with ChapeSelec and SolSelec both True, only
        ' Liste_Chape_Interm is copied, and both flags are False after this line.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' Once this runs, a further click on this button with no layer flag set matches no branch
        ' and copies nothing. The steps before the chain and the Dispo assignment still repeat.
        SolSelec = False
    End Sub
End Class
