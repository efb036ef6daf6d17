Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These lists must be assigned before Button_28 is clicked. Only the list of the selected
    ''' category is read, and it must hold at least 19 items, or reading index 18 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>

    ''' <summary>
    ''' Copies entry 18 of the selected category's list into the chosen row, then resets the
    ''' category selection. If no category flag or no matching row flag is set, no row is written,
    ''' but the button is still hidden and the state is still reset.
    ''' </summary>
    Private Sub Button_28_Click(sender As Object, e As EventArgs) Handles Button_28.Click

        ' Runs before the category test, so it takes effect on every click, including clicks with
        ' no flag set and clicks where the list read below throws. If reading index 18 throws, the
        ' handler leaves before the reset at the end. This call and the hidden back button have
        ' already taken effect, but Dispo is not set and the category flag stays True.
        effacerButtons_10()

        ' This is hidden on every click, whether or not a row was filled.
        BT_retour.Visible = False

        ' Screed, slab, insulation and covering can fill rows 1 to 8 only. Row 9 is reachable only
        ' through the ground branch.
        If ChapeSelec = True Then
            ' Row flags are checked first-match from B1 upwards. With B3 and B5 both True, only
            ' row 3 receives the material and row 5 keeps its contents. Because the row flags
            ' survive the reset below, the next click fills row 3 again.
            If B1 = True Then
                ' Every branch reads the same index 18, so that entry must sit at the same
                ' position in all five lists. Reordering one list changes which material this
                ' button supplies for that category.
                TB_typecomp_1.Text = Liste_Chape_Interm(18).TypeMat
                ' Box names and member names cross over here: TB_typecomp_1 takes TypeMat, and
                ' TB_typemat_1 takes Nom. Each line indexes the list afresh, so a list that is too
                ' short fails on the first of the four lines, before any box of the row changes.
                TB_typemat_1.Text = Liste_Chape_Interm(18).Nom
                ' Epbase and lambda are written straight into Text. Their display format comes
                ' from however those members convert to String.
                TB_ep_1.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(18).lambda

            ElseIf B2 = True Then
                ' Rows 2 to 8 repeat the row 1 pattern. The box suffix always matches the flag
                ' number, so B2 touches only the _2 boxes.
                TB_typecomp_2.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(18).Nom
                TB_ep_2.Text = Liste_Chape_Interm(18).Epbase
                ' Once a row matches, no other row in this branch is tested, and control goes
                ' straight to the reset at the end of the handler.
                TB_lambda_2.Text = Liste_Chape_Interm(18).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(18).Nom
                TB_ep_3.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(18).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(18).Nom
                TB_ep_4.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(18).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(18).Nom
                TB_ep_5.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(18).lambda


            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(18).Nom
                TB_ep_6.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(18).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(18).Nom
                TB_ep_7.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(18).lambda


            ElseIf B8 = True Then
                ' B8 is the last row tested for screed. If B9 is the only row flag set, this
                ' branch writes nothing, yet the reset below still clears ChapeSelec, so the click
                ' uses up the category choice.
                TB_typecomp_8.Text = Liste_Chape_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(18).Nom
                TB_ep_8.Text = Liste_Chape_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(18).lambda

            End If


        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False. With both ChapeSelec and DalleSelec True, the
            ' screed list is read and the slab list is not touched, so it need not hold 19 items
            ' for that click.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(18).Epbase
                ' The slab entry replaces all four boxes of row 1, including the thickness, so any
                ' thickness typed there before is overwritten. The ground branch behaves
                ' differently.
                TB_lambda_1.Text = Liste_Dalle_Interm(18).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(18).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(18).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(18).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(18).lambda


            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(18).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(18).lambda


            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(18).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(18).lambda

            End If

        ElseIf IsoSelec = True Then
            ' Reached only when neither the screed nor the slab flag is set. The insulation list
            ' is read at the same index 18 with the same row-to-box mapping.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(18).Nom
                TB_ep_1.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(18).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(18).Nom
                TB_ep_2.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(18).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(18).Nom
                TB_ep_3.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(18).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(18).Nom
                TB_ep_4.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(18).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(18).Nom
                TB_ep_5.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(18).lambda


            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(18).Nom
                TB_ep_6.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(18).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(18).Nom
                TB_ep_7.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(18).lambda


            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(18).Nom
                TB_ep_8.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(18).lambda

            End If

        ElseIf RevetSelec = True Then
            ' Covering is the last of the four categories that write a thickness box. Only the
            ' ground branch remains after it.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(18).Nom
                TB_ep_1.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(18).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(18).Nom
                TB_ep_2.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(18).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(18).Nom
                TB_ep_3.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(18).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(18).Nom
                TB_ep_4.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(18).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(18).Nom
                TB_ep_5.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(18).lambda


            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(18).Nom
                TB_ep_6.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(18).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(18).Nom
                TB_ep_7.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(18).lambda


            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(18).Nom
                TB_ep_8.Text = Liste_Revet_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(18).lambda

            End If

        ElseIf SolSelec = True Then
            ' Ground starts at row 2, so B1 has no effect here even when it is the only row flag
            ' set.
            If B2 = True Then
                ' The ground branch writes type, name and lambda but never a thickness box.
                ' Whatever thickness the row already shows is kept.
                TB_typecomp_2.Text = Liste_Sol_Interm(18).TypeMat
                ' This uses the same crossover as the other branches: Nom goes to the typemat box,
                ' and TypeMat goes to the typecomp box above.
                TB_typemat_2.Text = Liste_Sol_Interm(18).Nom
                ' Lambda is still replaced for ground rows, so after this click the row shows the
                ' new material's conductivity next to the thickness it already had.
                TB_lambda_2.Text = Liste_Sol_Interm(18).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(18).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(18).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(18).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(18).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(18).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(18).lambda

            ElseIf B9 = True Then
                ' No other branch reaches row 9, so TB_typecomp_9, TB_typemat_9 and TB_lambda_9
                ' change only through the ground category. This handler never writes TB_ep_9.
                TB_typecomp_9.Text = Liste_Sol_Interm(18).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(18).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(18).lambda

            End If


        End If

        ' The category is cleared after every click, so the next pick must select a category
        ' again. B1 to B9 are not reset here.
        Dispo = True
        ' Worked case: with DalleSelec True and B2 and B4 both True, row 2 is filled from
        ' Liste_Dalle_Interm(18), and then this block clears DalleSelec while B2 and B4 stay True.
        ' A later click after picking insulation fills row 2 again, not row 4.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' SolSelec is cleared last. The order of these five assignments does not matter, because
        ' nothing between them reads the flags.
        SolSelec = False
    End Sub

End Class
