Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    'Déclaration des variables (1 par bouton)

    'Déclaration d'une matrice pour la liste de Listes de Matériaux
    ''' <summary>
    ''' These lists must be assigned before Button_16 is clicked with the matching category flag
    ''' set, because the handler indexes them with no check for Nothing or length.
    ''' </summary>

    ''' <summary>
    ''' Copies one material into one layer row: the first True category flag picks the list, then
    ''' the first True flag among B1 to B8 (B2 to B9 under SolSelec) picks the row. If several flags
    ''' are True, the later ones are ignored.
    ''' </summary>
    Private Sub Button_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_16.Click
        effacerButtons_10()
        ' Hidden on every click, including when no flag is set and nothing is copied.
        BT_retour.Visible = False
        '--> Etape 1 : Faire apparaitre les nouvelles sélections dans les TextBox qui apparaissent
        If ChapeSelec = True Then
            'Test du bouton sur lequel l'utilisateur a appuyé
            If B1 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_1.Text = Liste_Chape_Interm(6).TypeMat
                ' Every branch reads element 6 of its list, whatever row is chosen, so the list
                ' needs at least seven items or the indexer throws ArgumentOutOfRangeException. A
                ' list still set to Nothing throws NullReferenceException here instead.
                TB_typemat_1.Text = Liste_Chape_Interm(6).Nom
                TB_ep_1.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(6).lambda
            ElseIf B2 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_2.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(6).Nom
                TB_ep_2.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(6).lambda
            ElseIf B3 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_3.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(6).Nom
                TB_ep_3.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(6).lambda
            ElseIf B4 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_4.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(6).Nom
                TB_ep_4.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(6).lambda
            ElseIf B5 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_5.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(6).Nom
                TB_ep_5.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(6).lambda
            ElseIf B6 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_6.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(6).Nom
                TB_ep_6.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(6).lambda
            ElseIf B7 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_7.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(6).Nom
                TB_ep_7.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(6).lambda
            ElseIf B8 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_8.Text = Liste_Chape_Interm(6).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(6).Nom
                TB_ep_8.Text = Liste_Chape_Interm(6).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(6).lambda
            End If
        ElseIf DalleSelec = True Then
            'Test du bouton sur lequel l'utilisateur a appuyé
            If B1 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_1.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B2 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_2.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B3 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_3.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B4 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_4.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B5 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_5.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B6 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_6.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B7 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_7.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(6).lambda
            ElseIf B8 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_8.Text = Liste_Dalle_Interm(6).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(6).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(6).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(6).lambda
            End If
        ElseIf IsoSelec = True Then
            'Test du bouton sur lequel l'utilisateur a appuyé
            If B1 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_1.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(6).Nom
                TB_ep_1.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(6).lambda
            ElseIf B2 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_2.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(6).Nom
                TB_ep_2.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(6).lambda
            ElseIf B3 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_3.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(6).Nom
                TB_ep_3.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(6).lambda
            ElseIf B4 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_4.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(6).Nom
                TB_ep_4.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(6).lambda
            ElseIf B5 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_5.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(6).Nom
                TB_ep_5.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(6).lambda
            ElseIf B6 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_6.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(6).Nom
                TB_ep_6.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(6).lambda
            ElseIf B7 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_7.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(6).Nom
                TB_ep_7.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(6).lambda
            ElseIf B8 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_8.Text = Liste_Iso_Interm(6).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(6).Nom
                TB_ep_8.Text = Liste_Iso_Interm(6).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(6).lambda
            End If
        ElseIf RevetSelec = True Then
            'Test du bouton sur lequel l'utilisateur a appuyé
            If B1 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_1.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(6).Nom
                TB_ep_1.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(6).lambda
            ElseIf B2 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_2.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(6).Nom
                TB_ep_2.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(6).lambda
            ElseIf B3 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_3.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(6).Nom
                TB_ep_3.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(6).lambda
            ElseIf B4 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_4.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(6).Nom
                TB_ep_4.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(6).lambda
            ElseIf B5 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_5.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(6).Nom
                TB_ep_5.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(6).lambda
            ElseIf B6 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_6.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(6).Nom
                TB_ep_6.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(6).lambda
            ElseIf B7 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_7.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(6).Nom
                TB_ep_7.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(6).lambda
            ElseIf B8 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_8.Text = Liste_Revet_Interm(6).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(6).Nom
                TB_ep_8.Text = Liste_Revet_Interm(6).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(6).lambda
            End If
        ElseIf SolSelec = True Then
            'Test du bouton sur lequel l'utilisateur a appuyé
            If B2 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_2.Text = Liste_Sol_Interm(6).TypeMat
                ' Under SolSelec only the type, name and lambda are copied, so the row's thickness
                ' box keeps its previous text. Rows start at 2, so with B1 set nothing is copied,
                ' but the category flags are still cleared below.
                TB_typemat_2.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(6).lambda
            ElseIf B3 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_3.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(6).lambda
            ElseIf B4 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_4.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(6).lambda
            ElseIf B5 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_5.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(6).lambda
            ElseIf B6 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_6.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(6).lambda
            ElseIf B7 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_7.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(6).lambda
            ElseIf B8 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_8.Text = Liste_Sol_Interm(6).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(6).lambda
            ElseIf B9 = True Then
                'Faire apparaitre la sélection dans les TextBox qui apparaissent en fonction de la foction de sélection dans la List
                TB_typecomp_9.Text = Liste_Sol_Interm(6).TypeMat
                ' Row 9 can only be filled through SolSelec and has no thickness box. The other
                ' categories stop at B8, so with only B9 set they copy nothing.
                TB_typemat_9.Text = Liste_Sol_Interm(6).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(6).lambda
            End If
        End If

        '--> Etape 2 : Remise à True de la variable Dispo et à False des autres
        Dispo = True
        ' This step runs whether or not a branch copied anything. Afterwards all five category
        ' flags are False, so another click copies nothing until a category is chosen again. B1 to
        ' B9 are not reset here, so the same row stays targeted for the next category.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False
    End Sub
End Class
