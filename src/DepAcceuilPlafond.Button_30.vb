' Handles a click on Button_30 by copying the material entry at index 20 of one of four lists into
' one of nine rows of text boxes on the form. Which list is read depends on the form-level flags
' ParementSelec, DalleSelec, IsoSelec and RevetSelec. Which row is written depends on the first of
' B1 to B9 that is True. Both kinds of flag have to be set by other code before the click.
' Afterwards the handler sets Dispo to True and clears the four list flags, so a second click
' without a new list choice writes nothing, while the B flags are left as they were.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ' Initialisation des variables

    'Initialisation de valeurs 


    ' Déclaration de variables pour la zone d'affichage des composants


    Private Sub Button_30_Click(sender As Object, e As EventArgs) Handles Button_30.Click
        ' Called before anything is written, so whatever it does to the form happens even when no
        ' list flag or row flag is set.
        effacerButtons_10()
        ' The return button is hidden on every click, whether or not a row ends up filled.
        BT_retour.Visible = False


        ' Each of the four list blocks is a separate If rather than an ElseIf, so when several
        ' list flags are True they all run and overwrite the same row in turn. The last one set,
        ' in the order Parement, Dalle, Iso, Revet, is what stays visible.
        If ParementSelec = True Then

            ' The B flags form an ElseIf chain, so only the lowest-numbered True flag gets a row.
            ' For example, with B3 and B7 both True, only row 3 is filled. If no B flag is True,
            ' this block writes nothing.
            If B1 = True Then
                ' Every row gets the same mapping: TypeMat to TB_typecomp, Nom to TB_typemat,
                ' Epbase to TB_ep and lambda to TB_lambda, and any added row must keep it. Index
                ' 20 is fixed for this button. If the list has no element at 20, the indexer
                ' throws, the flag reset at the end of the handler is skipped, and the list flag
                ' stays set.
                TB_typecomp_1.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(20).Nom
                TB_ep_1.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(20).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(20).Nom
                TB_ep_2.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(20).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(20).Nom
                TB_ep_3.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(20).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(20).Nom
                TB_ep_4.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(20).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(20).Nom
                TB_ep_5.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(20).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(20).Nom
                TB_ep_6.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(20).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(20).Nom
                TB_ep_7.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(20).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(20).Nom
                TB_ep_8.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(20).lambda

            ElseIf B9 = True Then
                ' Row 9 is the last row handled. A row past B9 would need its own branch in each
                ' of the four list blocks, since the chains are written out separately.
                TB_typecomp_9.Text = Liste_Parement_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(20).Nom
                TB_ep_9.Text = Liste_Parement_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(20).lambda

            End If
        End If


        ' Uses the same row choice as the Parement block but reads Liste_Dalle_Interm. It runs
        ' even when the Parement block has already written the row.
        If DalleSelec = True Then

            ' The row is picked again from the B flags rather than reused from the block above, so
            ' any change to the row-selection rule has to be made in all four chains alike.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(20).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(20).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(20).lambda

            End If
        End If


        ' Reads Liste_Iso_Interm into the chosen row, replacing anything the two blocks above
        ' wrote there.
        If IsoSelec = True Then

            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(20).Nom
                TB_ep_1.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(20).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(20).Nom
                TB_ep_2.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(20).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(20).Nom
                TB_ep_3.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(20).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(20).Nom
                TB_ep_4.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(20).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(20).Nom
                TB_ep_5.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(20).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(20).Nom
                TB_ep_6.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(20).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(20).Nom
                TB_ep_7.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(20).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(20).Nom
                TB_ep_8.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(20).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(20).Nom
                TB_ep_9.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(20).lambda

            End If
        End If

        ' This is the last list block, so when RevetSelec is True together with any other list
        ' flag, the row finally shows the Revet entry.
        If RevetSelec = True Then

            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(20).Nom
                TB_ep_1.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(20).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(20).Nom
                TB_ep_2.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(20).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(20).Nom
                TB_ep_3.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(20).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(20).Nom
                TB_ep_4.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(20).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(20).Nom
                TB_ep_5.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(20).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(20).Nom
                TB_ep_6.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(20).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(20).Nom
                TB_ep_7.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(20).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(20).Nom
                TB_ep_8.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(20).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(20).Nom
                TB_ep_9.Text = Liste_Revet_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(20).lambda

            End If
        End If


        ' Dispo is set to True unconditionally, even when no flag matched and nothing was written.
        Dispo = True
        ' The four list flags are cleared so that a later click needs a fresh list choice. Without
        ' this reset, a stale flag would make the next click copy from the old list again, or from
        ' two lists at once if another flag were then set.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False


    End Sub


End Class
