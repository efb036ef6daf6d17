' Handles one click on Button_23 of this floor form by writing a layer row (component type,
' material name, thickness and lambda) into one of the numbered text box rows. The path depends on
' state left by an earlier selection step. When Dispo is False, the row picked by the first True
' flag among B1 to B8 gets fixed default text. Otherwise, the chosen row gets the fields of the
' entry at index 13 of whichever Liste_*_Interm matches the first True category flag. Both paths
' call effacerButtons_10 and clear the five category flags, and the handler ends by setting Dispo
' back to True.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Variables locales"

#End Region

#Region "Contrôles"

#End Region

#Region "Partie code form"

    ''' <summary>
    ''' The handler does not use sender or e. It reads only form fields (Dispo, the row flags B1 to
    ''' B9 and the five category flags), so its effect depends entirely on what the previous
    ''' selection step left behind.
    ''' </summary>
    Private Sub Button_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_23.Click

        ' BT_retour is hidden on every click, before either branch runs, so it stays hidden
        ' whether defaults, a list entry or nothing at all is written.
        BT_retour.Visible = False

        ' Quand on clique sur "Annuler" lors de "Selectionner" dispo = false, et ca remet le bouton par defaut, quand on valide, comme aucun bouton n'est selectionné, rien ne se clique (les savantes boucles ne se déclenchent pas) et il n'y a donc aucun changement. En gros la ligne de bouton reste en "mode aléatoire" comme lors de l'initialisation. Quand on clique sur Selectionner et qu'on selectionne un matériau, les listes sont débordées et la valeur est mofidiée avec la méthode "Effacer"

        If Dispo = False Then ' Si on a cliqué sur "Effacer" alors qu'on voulait selectionner par ex la chape, lors du passage dans using selectionnermateriau, dispo sera égale à false
            ' The row flags are tested in order and only the first True one is written. If B1 and
            ' B3 were both True, only row 1 changes. If none is True, no text box changes, but
            ' effacerButtons_10 and the flag resets below still run.
            If B1 = True Then
                ' All four boxes of the row get fixed literal text. The thickness becomes "0" and
                ' lambda becomes the string "0,050", which uses a comma as its decimal separator
                ' and is not formatted from a number.
                Me.TB_typecomp_1.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_1.Text = "Mousse en polyéthylène"
                Me.TB_ep_1.Text = "0"
                ' The same four literals are repeated for each of rows 1 to 8, so changing a
                ' default value means editing all eight blocks identically.
                Me.TB_lambda_1.Text = "0,050"
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_2.Text = "Mousse en polyéthylène"
                Me.TB_ep_2.Text = "0"
                Me.TB_lambda_2.Text = "0,050"
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_3.Text = "Mousse en polyéthylène"
                Me.TB_ep_3.Text = "0"
                Me.TB_lambda_3.Text = "0,050"
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_4.Text = "Mousse en polyéthylène"
                Me.TB_ep_4.Text = "0"
                Me.TB_lambda_4.Text = "0,050"
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_5.Text = "Mousse en polyéthylène"
                Me.TB_ep_5.Text = "0"
                Me.TB_lambda_5.Text = "0,050"
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_6.Text = "Mousse en polyéthylène"
                Me.TB_ep_6.Text = "0"
                Me.TB_lambda_6.Text = "0,050"
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_7.Text = "Mousse en polyéthylène"
                Me.TB_ep_7.Text = "0"
                Me.TB_lambda_7.Text = "0,050"
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = "Membrane d'étanchéïté"
                Me.TB_typemat_8.Text = "Mousse en polyéthylène"
                Me.TB_ep_8.Text = "0"
                Me.TB_lambda_8.Text = "0,050"
            End If
            ' Here effacerButtons_10 is called after the row has been written, while the Dispo
            ' True branch calls it before any copy. The two branches order this call differently,
            ' so moving it in one branch does not carry over to the other.
            effacerButtons_10()
            ' All five category flags are cleared even though this branch never reads them. This
            ' keeps a category chosen earlier from being applied by a later click once Dispo is
            ' True again.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = False
        Else ' Si on a cliqué sur "Effacer" alors qu'on ne voulait pas selectionner, lors du passage dans using selectionnermateriau, dispo sera égale à true
            ' In this branch effacerButtons_10 runs before any category test, so it is called even
            ' when no category flag is set and nothing is copied.
            effacerButtons_10()

            ' Categories are checked in a fixed order: Chape, Dalle, Iso, Revet, Sol. Only the
            ' first True flag is used; if several were set, the later ones are ignored here and
            ' then cleared below.
            If ChapeSelec = True Then


                ' Within each category the row is again chosen by the first True flag among B1 to
                ' B8, the same rule as in the default branch.
                If B1 = True Then
                    ' Every row reads the same list element, index 13, so the values written do
                    ' not depend on which row is chosen; only the destination boxes differ.
                    Me.TB_typecomp_1.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_1.Text = Me.Liste_Chape_Interm(13).Nom
                    ' Epbase and lambda are assigned straight to Text. If these members are not
                    ' strings, the assignment relies on Visual Basic's implicit conversion, which
                    ' follows the current culture: a lambda of 0.05 would show as "0,05" under a
                    ' French culture and "0.05" under an English one.
                    Me.TB_ep_1.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_1.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B2 = True Then
                    Me.TB_typecomp_2.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_2.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_2.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_2.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B3 = True Then
                    Me.TB_typecomp_3.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_3.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_3.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_3.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B4 = True Then
                    Me.TB_typecomp_4.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_4.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_4.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_4.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B5 = True Then
                    Me.TB_typecomp_5.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_5.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_5.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_5.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B6 = True Then
                    Me.TB_typecomp_6.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_6.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_6.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_6.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B7 = True Then
                    Me.TB_typecomp_7.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_7.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_7.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_7.Text = Me.Liste_Chape_Interm(13).lambda
                ElseIf B8 = True Then
                    Me.TB_typecomp_8.Text = Me.Liste_Chape_Interm(13).TypeMat
                    Me.TB_typemat_8.Text = Me.Liste_Chape_Interm(13).Nom
                    Me.TB_ep_8.Text = Me.Liste_Chape_Interm(13).Epbase
                    Me.TB_lambda_8.Text = Me.Liste_Chape_Interm(13).lambda
                End If

            ElseIf DalleSelec = True Then

                ' Dalle case: the same row selection and the same four fields as the Chape case,
                ' taken from index 13 of Liste_Dalle_Interm.
                If B1 = True Then
                    Me.TB_typecomp_1.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_1.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_1.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_1.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B2 = True Then
                    Me.TB_typecomp_2.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_2.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_2.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_2.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B3 = True Then
                    Me.TB_typecomp_3.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_3.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_3.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_3.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B4 = True Then
                    Me.TB_typecomp_4.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_4.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_4.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_4.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B5 = True Then
                    Me.TB_typecomp_5.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_5.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_5.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_5.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B6 = True Then
                    Me.TB_typecomp_6.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_6.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_6.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_6.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B7 = True Then
                    Me.TB_typecomp_7.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_7.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_7.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_7.Text = Me.Liste_Dalle_Interm(13).lambda
                ElseIf B8 = True Then
                    Me.TB_typecomp_8.Text = Me.Liste_Dalle_Interm(13).TypeMat
                    Me.TB_typemat_8.Text = Me.Liste_Dalle_Interm(13).Nom
                    Me.TB_ep_8.Text = Me.Liste_Dalle_Interm(13).Epbase
                    Me.TB_lambda_8.Text = Me.Liste_Dalle_Interm(13).lambda
                End If

            ElseIf IsoSelec = True Then

                ' Iso case: the same pattern, filled from the entry at index 13 of
                ' Liste_Iso_Interm.
                If B1 = True Then
                    Me.TB_typecomp_1.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_1.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_1.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_1.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B2 = True Then
                    Me.TB_typecomp_2.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_2.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_2.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_2.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B3 = True Then
                    Me.TB_typecomp_3.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_3.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_3.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_3.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B4 = True Then
                    Me.TB_typecomp_4.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_4.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_4.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_4.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B5 = True Then
                    Me.TB_typecomp_5.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_5.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_5.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_5.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B6 = True Then
                    Me.TB_typecomp_6.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_6.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_6.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_6.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B7 = True Then
                    Me.TB_typecomp_7.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_7.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_7.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_7.Text = Me.Liste_Iso_Interm(13).lambda
                ElseIf B8 = True Then
                    Me.TB_typecomp_8.Text = Me.Liste_Iso_Interm(13).TypeMat
                    Me.TB_typemat_8.Text = Me.Liste_Iso_Interm(13).Nom
                    Me.TB_ep_8.Text = Me.Liste_Iso_Interm(13).Epbase
                    Me.TB_lambda_8.Text = Me.Liste_Iso_Interm(13).lambda
                End If

            ElseIf RevetSelec = True Then

                ' Revet case: the same pattern, filled from the entry at index 13 of
                ' Liste_Revet_Interm.
                If B1 = True Then
                    Me.TB_typecomp_1.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_1.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_1.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_1.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B2 = True Then
                    Me.TB_typecomp_2.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_2.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_2.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_2.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B3 = True Then
                    Me.TB_typecomp_3.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_3.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_3.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_3.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B4 = True Then
                    Me.TB_typecomp_4.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_4.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_4.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_4.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B5 = True Then
                    Me.TB_typecomp_5.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_5.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_5.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_5.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B6 = True Then
                    Me.TB_typecomp_6.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_6.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_6.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_6.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B7 = True Then
                    Me.TB_typecomp_7.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_7.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_7.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_7.Text = Me.Liste_Revet_Interm(13).lambda
                ElseIf B8 = True Then
                    Me.TB_typecomp_8.Text = Me.Liste_Revet_Interm(13).TypeMat
                    Me.TB_typemat_8.Text = Me.Liste_Revet_Interm(13).Nom
                    Me.TB_ep_8.Text = Me.Liste_Revet_Interm(13).Epbase
                    Me.TB_lambda_8.Text = Me.Liste_Revet_Interm(13).lambda
                End If

            ElseIf SolSelec = True Then

                ' The Sol case tests B2 up to B9 instead of B1 to B8. A click with only B1 True
                ' therefore writes nothing here, and row 9 can only be written in this category.
                If B2 = True Then
                    ' Only type, name and lambda are copied for Sol. The TB_ep box of the chosen
                    ' row is never touched in this case.
                    Me.TB_typecomp_2.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_2.Text = Me.Liste_Sol_Interm(13).Nom
                    ' Because thickness is skipped, the row can end up showing a thickness left
                    ' from an earlier material next to the Sol entry's type, name and lambda.
                    Me.TB_lambda_2.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B3 = True Then
                    Me.TB_typecomp_3.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_3.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_3.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B4 = True Then
                    Me.TB_typecomp_4.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_4.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_4.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B5 = True Then
                    Me.TB_typecomp_5.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_5.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_5.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B6 = True Then
                    Me.TB_typecomp_6.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_6.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_6.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B7 = True Then
                    Me.TB_typecomp_7.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_7.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_7.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B8 = True Then
                    Me.TB_typecomp_8.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_8.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_8.Text = Me.Liste_Sol_Interm(13).lambda
                ElseIf B9 = True Then
                    ' B9 is tested only here. The default branch and the other four categories
                    ' stop at B8, so with Dispo False, or with any other category, a row 9
                    ' selection leaves its boxes unchanged.
                    Me.TB_typecomp_9.Text = Me.Liste_Sol_Interm(13).TypeMat
                    Me.TB_typemat_9.Text = Me.Liste_Sol_Interm(13).Nom
                    Me.TB_lambda_9.Text = Me.Liste_Sol_Interm(13).lambda
                End If

            End If

            ' The category flags are cleared after the copy rather than before, because the ElseIf
            ' chain above reads them. Clearing them first would skip every copy in this branch.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = False

        End If
        ' Dispo is set True on both paths. The default-values branch runs again only if other code
        ' sets Dispo back to False before the next click; otherwise the next click takes the
        ' list-copy branch, which with all category flags cleared only calls effacerButtons_10.
        Dispo = True
    End Sub

#End Region

End Class
