' Copies the entry at index 1 of one intermediate material list into one row of text boxes when
' Button_11 is clicked. Two groups of form-level flags steer the copy. A category flag
' (ChapeSelec, DalleSelec, IsoSelec, RevetSelec or SolSelec) picks the source list, and a row flag
' from B1 to B9 picks the destination row of type, name, thickness and lambda boxes. Other code
' must set these flags before the click, or nothing is copied. Afterwards the handler clears every
' category flag and sets Dispo, so one category selection feeds at most one click.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Liste intermédiaire Matériaux pour la chape
    ''' </summary>

    ''' <summary>
    ''' Liste intermédiaire Matériaux pour le sol
    ''' </summary>

    ''' <summary>
    ''' Liste intermédiaire Matériaux pour la dalle
    ''' </summary>

    ''' <summary>
    ''' Liste intermédiaire Matériaux pour l'isolant
    ''' </summary>

    ''' <summary>
    ''' Liste intermédiaire Matériaux pour le revêtement
    ''' </summary>

    Private Sub Button_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_11.Click
        ' effacerButtons_10 runs before any box is written, so the copy below always works on the
        ' form as that call leaves it.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a category flag is set and whether or
        ' not anything is copied.
        BT_retour.Visible = False
        ' The category flags are tested in a fixed order: chape, dalle, isolant, revêtement, then
        ' sol. If more than one is True, only the first in that order is used. If none is True,
        ' the whole copy is skipped, but the resets at the end still run. Inside each branch the B
        ' flags are tested from lowest to highest in the same first-wins way, so with B2 and B5
        ' both True only row 2 receives data.
        If ChapeSelec = True Then
            If B1 = True Then
                ' Each row receives four values from one entry: TypeMat goes into the typecomp
                ' box, Nom into the typemat box, Epbase into the ep box and lambda into the lambda
                ' box. The entry is always index 1 of the chosen list. If the list has no element
                ' at that index, the indexing fails and the flag resets at the end of the handler
                ' are never reached.
                TB_typecomp_1.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(1).Nom
                TB_ep_1.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(1).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(1).Nom
                TB_ep_2.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(1).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(1).Nom
                TB_ep_3.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(1).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(1).Nom
                TB_ep_4.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(1).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(1).Nom
                TB_ep_5.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(1).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(1).Nom
                TB_ep_6.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(1).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(1).Nom
                TB_ep_7.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(1).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(1).Nom
                TB_ep_8.Text = Liste_Chape_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(1).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Same row mapping as the chape branch, reading Liste_Dalle_Interm(1). This branch is
            ' only reached when ChapeSelec is False.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(1).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(1).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Isolant branch, reading Liste_Iso_Interm(1). It is reached only when neither
            ' ChapeSelec nor DalleSelec is True.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(1).Nom
                TB_ep_1.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(1).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(1).Nom
                TB_ep_2.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(1).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(1).Nom
                TB_ep_3.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(1).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(1).Nom
                TB_ep_4.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(1).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(1).Nom
                TB_ep_5.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(1).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(1).Nom
                TB_ep_6.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(1).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(1).Nom
                TB_ep_7.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(1).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(1).Nom
                TB_ep_8.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(1).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Revêtement branch, reading Liste_Revet_Interm(1) with the same eight rows and the
            ' same four fields as the branches above.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(1).Nom
                TB_ep_1.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(1).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(1).Nom
                TB_ep_2.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(1).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(1).Nom
                TB_ep_3.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(1).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(1).Nom
                TB_ep_4.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(1).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(1).Nom
                TB_ep_5.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(1).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(1).Nom
                TB_ep_6.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(1).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(1).Nom
                TB_ep_7.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(1).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(1).Nom
                TB_ep_8.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(1).lambda
            End If
        ElseIf SolSelec = True Then
            ' The sol branch differs from the others in two ways. It has no case for B1, so a
            ' click with only B1 set copies nothing here. It also never writes Epbase, so the ep
            ' box of the target row keeps whatever thickness it already held. Only type, name and
            ' lambda come from Liste_Sol_Interm(1).
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(1).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(1).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(1).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(1).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(1).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(1).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(1).lambda

            ElseIf B9 = True Then
                ' Row 9 exists only for sol. The other four categories never test B9, so if B9
                ' alone is set and another category is selected, no row is filled.
                TB_typecomp_9.Text = Liste_Sol_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(1).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(1).lambda
            End If
        End If
        ' Dispo becomes True on every click, even when no category flag was set and nothing was
        ' copied.
        Dispo = True
        ' All five category flags are cleared after the copy, so a second click without a new
        ' selection writes nothing. The row flags B1 to B9 are not touched here. The next selected
        ' category therefore goes to the same row unless other code changes those flags first.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub


End Class
