Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

#Region "Boutton valider"

    ''' <summary>
    ''' Copies one entry of the selected category's list into one layer row. The category is the
    ''' first flag set among ChapeSelec, DalleSelec, IsoSelec, RevetSelec and SolSelec. The row is
    ''' the first set flag counting up from B1, so if two row flags are set only the lower-numbered
    ''' row is written.
    ''' </summary>
    Private Sub Button_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_14.Click
        ' BT_retour is hidden on every confirm, including one that ends up copying nothing.
        effacerButtons_10()
        BT_retour.Visible = False
        ' The ElseIf chain picks one category even when several flags are True, in the order
        ' Chape, Dalle, Iso, Revet, Sol. For example, with IsoSelec and SolSelec both True and B3
        ' and B5 both True, only row 3 is written, from Liste_Iso_Interm(4). Row 5 and the soil
        ' list are left alone, and because every category flag is cleared at the end, the soil
        ' selection is dropped instead of being kept for the next confirm.
        If ChapeSelec Then
            ' The material categories cover rows 1 to 8 only. Row 9 is written only by the soil
            ' branch.
            If B1 Then
                ' Every branch reads entry 4 of its list, whichever row is targeted, so all rows
                ' receive the same entry for a given category.
                TB_typecomp_1.Text = Liste_Chape_Interm(4).TypeMat
                ' Every row of every material branch uses the same field-to-box mapping: TypeMat
                ' goes to TB_typecomp, Nom to TB_typemat, Epbase to TB_ep and lambda to TB_lambda.
                ' A change to this mapping has to be repeated in all eight rows of the four
                ' material branches, and in the soil branch for the three fields it writes.
                TB_typemat_1.Text = Liste_Chape_Interm(4).Nom
                ' Entry 4 is read again on each line of the row. If one of these reads throws, the
                ' handler stops there. Boxes already assigned in the row keep the new text and
                ' later ones keep the old. Neither Dispo nor the category flags are reset, so the
                ' same category stays selected.
                TB_ep_1.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(4).lambda
            ElseIf B2 Then
                ' B2 is reached only when B1 is False. This handler never changes B1, so while B1
                ' stays True from an earlier confirm, the material branches always write row 1 and
                ' cannot reach rows 2 to 8.
                TB_typecomp_2.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(4).Nom
                TB_ep_2.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(4).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(4).Nom
                TB_ep_3.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(4).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(4).Nom
                TB_ep_4.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(4).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(4).Nom
                TB_ep_5.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(4).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(4).Nom
                TB_ep_6.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(4).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(4).Nom
                TB_ep_7.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(4).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Chape_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(4).Nom
                TB_ep_8.Text = Liste_Chape_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(4).lambda
            End If
        ElseIf DalleSelec Then
            ' The Dalle branch has the same row layout as the Chape branch and differs only in its
            ' source list, Liste_Dalle_Interm. Adding a row means adding it to each of the four
            ' material branches and, for rows 2 upward, to the soil branch as well.
            If B1 Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(4).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(4).lambda
            End If
        ElseIf IsoSelec Then
            ' The Iso branch uses the same rows and the same four boxes per row, with
            ' Liste_Iso_Interm as the source.
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(4).Nom
                TB_ep_1.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(4).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(4).Nom
                TB_ep_2.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(4).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(4).Nom
                TB_ep_3.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(4).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(4).Nom
                TB_ep_4.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(4).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(4).Nom
                TB_ep_5.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(4).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(4).Nom
                TB_ep_6.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(4).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(4).Nom
                TB_ep_7.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(4).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(4).Nom
                TB_ep_8.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(4).lambda
            End If
        ElseIf RevetSelec Then
            ' Like the other material branches, the Revet branch has no B9 case. With RevetSelec
            ' set and only B9 True, nothing is copied, but the resets below still run.
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(4).Nom
                TB_ep_1.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(4).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(4).Nom
                TB_ep_2.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(4).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(4).Nom
                TB_ep_3.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(4).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(4).Nom
                TB_ep_4.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(4).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(4).Nom
                TB_ep_5.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(4).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(4).Nom
                TB_ep_6.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(4).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(4).Nom
                TB_ep_7.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(4).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(4).Nom
                TB_ep_8.Text = Liste_Revet_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(4).lambda
            End If
        ElseIf SolSelec Then
            ' The soil branch starts at row 2 and never fills row 1. It is also the only branch
            ' that can reach row 9.
            If B2 Then
                ' Soil rows get type, name and conductivity only. The thickness box of that row
                ' keeps whatever it held before, so an earlier material's thickness can stay next
                ' to the soil's conductivity.
                TB_typecomp_2.Text = Liste_Sol_Interm(4).TypeMat
                ' Row 2 is the first row this chain tests. With SolSelec set and only B1 True
                ' among the row flags, every test fails and the click only runs the resets below.
                TB_typemat_2.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(4).lambda
            ElseIf B3 Then
                ' B1 is not tested in the soil chain, so a leftover B1 does not block the higher
                ' rows here. With B1 and B4 both True, the soil branch writes row 4, whereas any
                ' material branch would write row 1.
                TB_typecomp_3.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(4).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(4).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(4).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(4).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(4).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(4).lambda
            ElseIf B9 Then
                ' Row 9 has no case in the material branches, so TB_typecomp_9, TB_typemat_9 and
                ' TB_lambda_9 change here only when SolSelec is the chosen category. B9 is tested
                ' last, so it takes effect only when B2 to B8 are all False.
                TB_typecomp_9.Text = Liste_Sol_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(4).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(4).lambda
            End If
        End If
        ' These resets run whether or not anything was copied. With no category flag set, or no
        ' row flag that the chosen branch handles, no row changes, but the category flags are
        ' still cleared and Dispo still becomes True.
        Dispo = True
        ' Only the category flags are cleared here. B1 to B9 keep their values, so the same row is
        ' targeted on the next confirm unless other code changes them.
        ChapeSelec = False
        ' All five category flags are cleared, not just the one that was used. This also drops any
        ' extra category flag that lost in the ElseIf chain above.
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' After this line no category flag is True. A second click with no new selection therefore
        ' runs none of the branches and only repeats the resets.
        SolSelec = False
    End Sub
#End Region


End Class
