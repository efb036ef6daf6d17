Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Bouton Matériau"

    ''' <summary>
    ''' This button has two jobs. On a click with Dispo False it opens the screed list. Otherwise it
    ''' copies entry 9 of the open list into the chosen row. It sets Dispo to True in both cases, so
    ''' the next click is always treated as a pick.
    ''' </summary>
    Private Sub Button_19_Click(sender As Object, e As EventArgs) Handles Button_19.Click
        ' Opening the screed list marks screed as the active category so the next pick reads from
        ' Liste_Chape_Interm. SolSelec is left as it stands.
        If Dispo = False Then
            affListeChape()
            ' This handler never sets Dispo back to False, so the opening branch runs only on a
            ' click made while Dispo is False. After that, every click here takes the pick branch
            ' until Dispo is cleared again.
            ChapeSelec = True
            ' ChapeSelec is tested first in the pick branch. Even if SolSelec is still True from
            ' an earlier step, the next pick reads the screed list and ignores the ground list.
            DalleSelec = False
            ' Slab, insulation and covering are cleared so that screed is the only one of the
            ' first four categories set when the pick arrives, whatever another list left behind.
            IsoSelec = False
            ' Nothing reads these four flags before the next click, so the order of the
            ' assignments here does not matter.
            RevetSelec = False

        Else
            ' The list buttons and the back button are hidden before the row is written, so each
            ' pick ends with the list closed.
            effacerButtons_10()
            ' Trace: a click with Dispo False opens the list and sets ChapeSelec. A click with B3
            ' True then fills row 3 from screed entry 9. A third click, with no flag set, only
            ' hides the buttons again and writes nothing.
            BT_retour.Visible = False

            ' The categories are tested in a fixed order: screed, slab, insulation, covering, then
            ' ground. Only the first True flag is used. If no flag is set, no row is written, but
            ' the list is still closed and the flags are reset.
            If ChapeSelec = True Then
                ' Entry 9 is fixed for this button. Every other category branch below follows the
                ' same pattern with only the source list changed, so a change to the columns
                ' copied here must be made in all five branches.
                If B1 = True Then
                    ' The four row boxes take, in order, the material type, the name, the base
                    ' thickness and the lambda of entry 9, each assigned as it is to the Text
                    ' property.
                    TB_typecomp_1.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Chape_Interm(9).Nom
                    ' The list's base thickness replaces whatever the row showed, so after a pick
                    ' from this category the thickness and lambda in row 1 describe the same
                    ' material.
                    TB_ep_1.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Chape_Interm(9).lambda
                ElseIf B2 = True Then
                    ' Row flags are tested in ascending order. If B1 and B2 were both True, only
                    ' row 1 would be written and row 2 would keep its values.
                    TB_typecomp_2.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_2.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Chape_Interm(9).lambda
                ElseIf B3 = True Then
                    ' Each row has its own four boxes named with its number, so adding a row means
                    ' adding a branch for it inside every category.
                    TB_typecomp_3.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_3.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_Chape_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_4.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Chape_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_5.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_Chape_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_6.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Chape_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_7.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Chape_Interm(9).lambda
                ElseIf B8 = True Then
                    ' Row 8 is the last row this category reaches. If B9 is the only row flag set,
                    ' no row is written here, yet the flags below are still cleared.
                    TB_typecomp_8.Text = Liste_Chape_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Chape_Interm(9).Nom
                    TB_ep_8.Text = Liste_Chape_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Chape_Interm(9).lambda
                End If
            ElseIf DalleSelec = True Then
                ' This branch is reached only when ChapeSelec is False and DalleSelec is True. The
                ' same four columns now come from Liste_Dalle_Interm, row by row as in the screed
                ' branch.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(9).Nom
                    ' Slab thickness also overwrites TB_ep_1, just as the screed branch does, so
                    ' only the ground branch leaves an existing thickness in place.
                    TB_ep_1.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm(9).lambda
                End If
            ElseIf IsoSelec = True Then
                ' Insulation entry 9 fills the chosen row only when neither screed nor slab is
                ' flagged. Its thickness also overwrites the row's thickness box.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(9).lambda
                ElseIf B8 = True Then
                    ' Row 8 is again the last row reached, so with B9 alone nothing is written
                    ' from the insulation list.
                    TB_typecomp_8.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(9).lambda
                End If
            ElseIf RevetSelec = True Then
                ' Covering is the last category that writes a thickness. It runs only when the
                ' three flags above it are all False.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_1.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_2.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_3.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_4.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm(9).lambda
                ElseIf B5 = True Then
                    ' Like the other thickness-writing branches, covering fills rows 1 to 8 only
                    ' and never reads B9.
                    TB_typecomp_5.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_5.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_6.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_7.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_8.Text = Liste_Revet_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm(9).lambda
                End If
            ElseIf SolSelec = True Then
                ' A ground pick can fill rows 2 to 9 but never row 1. It writes no thickness, so
                ' the row keeps whatever thickness it already shows. The other categories cover
                ' rows 1 to 8 and never row 9.
                If B2 = True Then
                    ' Row 2 is the first ground row. A ground pick with only B1 set therefore
                    ' writes nothing, and row 1 keeps its earlier material.
                    TB_typecomp_2.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Sol_Interm(9).Nom
                    ' Only lambda is written, not TB_ep_2. After this pick the row's thickness may
                    ' belong to the previous material while its lambda comes from the ground
                    ' entry.
                    TB_lambda_2.Text = Liste_Sol_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_3.Text = Liste_Sol_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_4.Text = Liste_Sol_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_5.Text = Liste_Sol_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_6.Text = Liste_Sol_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_7.Text = Liste_Sol_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_8.Text = Liste_Sol_Interm(9).lambda
                ElseIf B9 = True Then
                    ' Within this handler, row 9 is written only here, from the ground list. The
                    ' other four categories never touch TB_typecomp_9, TB_typemat_9 or
                    ' TB_lambda_9.
                    TB_typecomp_9.Text = Liste_Sol_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Sol_Interm(9).Nom
                    TB_lambda_9.Text = Liste_Sol_Interm(9).lambda
                End If
            End If

            ' All category flags are cleared after a pick. A second pick therefore needs the list
            ' to be opened again, which sets a new category.
            ChapeSelec = False
            ' Clearing runs whether or not a row was written, so a pick with no matching row flag
            ' still uses up the category.
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            ' SolSelec is cleared here as well, although the opening branch never sets it. After a
            ' pick, all five flags are False.
            SolSelec = False

        End If
        ' Setting Dispo here, after the branch, makes the opening click arm the next click as a
        ' pick, and leaves it True after a pick.
        Dispo = True
    End Sub

#End Region

End Class
