' Fills one row of material text boxes from the item at index 7 of whichever intermediate list
' matches the active category. Five category flags (ChapeSelec, DalleSelec, IsoSelec, RevetSelec,
' SolSelec) pick the list, and the row flags B1 to B9 pick the target row, so both must be set
' before the button is clicked. After copying, the handler sets Dispo to True and clears all five
' category flags, so that selection is used once. The B row flags are read here but never changed.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Category flags are tested in a fixed order (Chape, Dalle, Iso, Revet, Sol) and only the
    ''' first True one is used. Inside it, row flags are tested from the lowest number up and only
    ''' the first True row is filled. If no category flag or no matching row flag is True, no text
    ''' box changes, but the flags are still reset at the end.
    ''' </summary>
    Private Sub Button_17_Click(sender As System.Object, e As System.EventArgs) Handles Button_17.Click
        '### Fonction permettant de recevoir les selections
        Call effacerButtons_10()
        ' The return button is hidden whether or not a row ends up filled.
        BT_retour.Visible = False

        ' The Chape, Dalle, Iso and Revet branches have the same shape: rows 1 to 8 each get four
        ' values (component type, material name, base thickness, lambda). Row 9 is never filled by
        ' these four branches.
        If ChapeSelec = True Then
            ' If several row flags are True at once, only the lowest-numbered row is written. For
            ' example, with B2 and B5 both True, only row 2 changes.
            If B1 = True Then
                ' Every branch reads the fixed index 7, whatever row is targeted. The chosen list
                ' must have an entry at that index. If the lookup fails, it fails on this first
                ' assignment, before any box of the row is changed.
                TB_typecomp_1.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(7).Nom
                ' Epbase goes into the thickness box of the row and is shown as its text.
                TB_ep_1.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(7).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(7).Nom
                TB_ep_2.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(7).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(7).Nom
                TB_ep_3.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(7).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(7).Nom
                TB_ep_4.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(7).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(7).Nom
                TB_ep_5.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(7).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(7).Nom
                TB_ep_6.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(7).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(7).Nom
                TB_ep_7.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(7).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(7).Nom
                TB_ep_8.Text = Liste_Chape_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(7).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False. This branch fills the same boxes as the Chape
            ' branch, but from Liste_Dalle_Interm.
            If B1 = True Then
                ' Same four fields as in the Chape branch, read from entry 7 of the Dalle list.
                TB_typecomp_1.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(7).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Reached only when ChapeSelec and DalleSelec are both False. The source is
            ' Liste_Iso_Interm.
            If B1 = True Then
                ' Row 1 gets the component type, name, thickness and lambda of Iso entry 7.
                TB_typecomp_1.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(7).Nom
                TB_ep_1.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(7).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(7).Nom
                TB_ep_2.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(7).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(7).Nom
                TB_ep_3.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(7).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(7).Nom
                TB_ep_4.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(7).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(7).Nom
                TB_ep_5.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(7).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(7).Nom
                TB_ep_6.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(7).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(7).Nom
                TB_ep_7.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(7).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(7).Nom
                TB_ep_8.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(7).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Reached only when none of the first three category flags is True. The source is
            ' Liste_Revet_Interm.
            If B1 = True Then
                ' Row 1 gets the four values of Revet entry 7, as in the earlier branches.
                TB_typecomp_1.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(7).Nom
                TB_ep_1.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(7).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(7).Nom
                TB_ep_2.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(7).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(7).Nom
                TB_ep_3.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(7).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(7).Nom
                TB_ep_4.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(7).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(7).Nom
                TB_ep_5.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(7).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(7).Nom
                TB_ep_6.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(7).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(7).Nom
                TB_ep_7.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(7).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(7).Nom
                TB_ep_8.Text = Liste_Revet_Interm(7).Epbase
                ' Row 8 is the last row this branch can fill. A True B9 alone leaves every box
                ' unchanged here.
                TB_lambda_8.Text = Liste_Revet_Interm(7).lambda
            End If
        ElseIf SolSelec = True Then
            ' B1 is not tested in this branch. With only B1 True nothing is written, and with B1
            ' and B2 both True, row 2 is filled.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(7).Nom
                ' No thickness box is written for Sol entries, so TB_ep_2 keeps whatever text it
                ' already had.
                TB_lambda_2.Text = Liste_Sol_Interm(7).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(7).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(7).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(7).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(7).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(7).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(7).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(7).lambda
            ElseIf B9 = True Then
                ' Row 9 can only be filled when the Sol category is active.
                TB_typecomp_9.Text = Liste_Sol_Interm(7).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(7).Nom
                ' As in the other Sol rows, only type, name and lambda are copied, and TB_ep_9 is
                ' left as it was.
                TB_lambda_9.Text = Liste_Sol_Interm(7).lambda
            End If
        End If
        ' Dispo is set to True even when no branch matched and nothing was copied.
        Dispo = True
        ' Clearing every category flag means a second click without a new selection matches no
        ' branch. It then only hides the return button, runs effacerButtons_10 and repeats this
        ' reset.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' The row flags B1 to B9 keep their values after the handler returns. A later selection
        ' that sets a category flag will write into the same row again unless those flags are
        ' changed somewhere else.
        SolSelec = False
    End Sub
End Class
