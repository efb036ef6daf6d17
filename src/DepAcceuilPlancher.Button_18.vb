Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Confirms the material choice. It copies type, name, thickness and conductivity from the
    ''' chosen family's entry into the selected layer row, then clears the family selection.
    ''' </summary>
    Private Sub Button_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_18.Click
        ' This call comes before any row is written and before any flag is reset, so it runs while
        ' the family and row flags still hold the user's choice.
        effacerButtons_10()

        ' The return button is hidden on every click, before any family is tested, so it ends up
        ' hidden even when no family flag is set and no row box is written.
        BT_retour.Visible = False

        ' Only the first family flag that is set is used, tested in the order screed, slab,
        ' insulation, covering, bare ground. If none is set, no row is filled, but Dispo and the
        ' flags at the end are still set and cleared.
        If ChapeSelec = True Then
            ' Within a family, the first set row flag from B1 upward picks the row. If two row
            ' flags are set, the lower-numbered row gets the material and the other row is left
            ' untouched.
            If B1 = True Then
                ' Every family reads the entry at index 8 of its list, whichever row is being
                ' filled. Whatever sits at that position is what lands in the row.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(8).TypeMat
                ' If the list has no entry at index 8, this first read fails and the handler
                ' stops. The row then stays as it was, and the flag reset at the end never runs,
                ' so the family flag stays set for the next click.
                TB_typemat_1.Text = Liste_Chape_Interm.Item(8).Nom
                ' Box names and fields cross over here. The component-type box gets TypeMat and
                ' the material-type box gets Nom. Every row of every family below keeps this
                ' pairing, so changing the mapping means changing it in each block.
                TB_ep_1.Text = Liste_Chape_Interm.Item(8).Epbase
                ' If Epbase or lambda is not a String, Visual Basic converts the value to text on
                ' assignment. That conversion follows the current culture, so a decimal value can
                ' show a comma in place of a point.
                TB_lambda_1.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B2 = True Then
                ' Only the target boxes change from row to row. Each row reads the same entry at
                ' index 8, so choosing screed for row 2 after row 1 gives both rows identical
                ' contents.
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_2.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_3.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_4.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_5.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_6.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(8).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_7.Text = Liste_Chape_Interm.Item(8).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(8).lambda


            ElseIf B8 = True Then
                ' For screed, slab, insulation and covering, rows stop at 8. A confirmation with
                ' only B9 set writes nothing in these families.
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(8).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(8).Nom

                TB_ep_8.Text = Liste_Chape_Interm.Item(8).Epbase
                ' Each field is fetched with its own Item(8) call, so all four reads see the same
                ' entry.
                TB_lambda_8.Text = Liste_Chape_Interm.Item(8).lambda

            End If

        ElseIf DalleSelec = True Then
            ' The slab family keeps the same row order and index as screed but reads its own list.
            ' A row filled earlier from another family has all four of its boxes replaced here.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_1.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_2.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_3.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_4.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_5.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_6.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_7.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(8).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(8).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(8).Nom

                TB_ep_8.Text = Liste_Dalle_Interm.Item(8).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(8).lambda
            End If

        ElseIf IsoSelec = True Then
            If B1 = True Then
                ' Like the other families, insulation reaches rows 1 to 8 only. A flag for row 9
                ' falls through this branch without writing anything.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_1.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_2.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_3.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B4 = True Then
                ' Worked case: row 4 is confirmed first with screed, then again with insulation.
                ' All four boxes of row 4 now show the insulation entry, because each branch
                ' writes every box it touches and keeps none of the earlier values.
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_4.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_5.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_6.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_7.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(8).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(8).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(8).Nom

                TB_ep_8.Text = Liste_Iso_Interm.Item(8).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(8).lambda
            End If

        ElseIf RevetSelec = True Then
            ' Covering is tested before bare ground. If RevetSelec and SolSelec are both set, this
            ' branch runs and the bare-ground list is never read on this click.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_1.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_2.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_3.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_4.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_5.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_6.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_7.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(8).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(8).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(8).Nom

                TB_ep_8.Text = Liste_Revet_Interm.Item(8).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(8).lambda
            End If

        ElseIf SolSelec = True Then
            ' For bare ground the thickness box of the row is never written, so it keeps whatever
            ' it held before. B1 is not tested in this branch, so a bare-ground choice for row 1
            ' fills nothing. Row 9 is filled only here.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_2.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B3 = True Then
                ' Worked case: row 3 was filled from insulation, then bare ground is confirmed for
                ' row 3. Type, name and lambda now come from the ground entry, but the thickness
                ' box still shows the insulation thickness, so the row mixes two materials.
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_3.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_4.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_5.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_6.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(8).Nom

                TB_lambda_7.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(8).Nom

                ' For row 8, the bare-ground branch writes the same three boxes as for the other
                ' rows and leaves TB_ep_8 alone.
                TB_lambda_8.Text = Liste_Sol_Interm.Item(8).lambda
            ElseIf B9 = True Then
                ' If B8 and B9 are both set, the B8 test above wins. Row 9 gets a material only
                ' when no flag from B2 to B8 is set.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(8).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(8).Nom

                ' Row 9 has no thickness write in this branch either, so TB_ep_9 is never changed
                ' by this handler.
                TB_lambda_9.Text = Liste_Sol_Interm.Item(8).lambda
            End If

        End If

        ' This runs on every click, even when nothing was written. B1 to B9 are left unchanged by
        ' this handler, so the chosen row is still set for the next confirmation.
        Dispo = True
        ' Clearing all five family flags means a second click, without a new family choice in
        ' between, enters no branch. That click only calls effacerButtons_10 again, hides
        ' BT_retour and sets Dispo.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' Each family flag is reset only here. A flag set elsewhere stays on until a click gets
        ' this far, so a failed list lookup above leaves it set for the next confirmation.
        SolSelec = False
    End Sub
End Class
