Partial Public Class DepAcceuilPlancher 'Acceuil du menu plancher
    Inherits System.Windows.Forms.Form

    'Objets à déclarer 
    '
    '
    Private Sub Button_27_Click(sender As Object, e As EventArgs) Handles Button_27.Click
        ' Copies entry 17 of the chosen family's list into the selected row: component type,
        ' material name, base thickness and lambda. It then drops the family choice.
        ' effacerButtons_10 runs and the back button is hidden before any check, so both happen
        ' even when no family or row is selected.
        effacerButtons_10()
        BT_retour.Visible = False
        ' Every branch reads the same index 17 of its own list, so each of the five lists must
        ' hold an entry there. Otherwise the lookup fails on the type-material line, before any
        ' box of the row is written. Chape, dalle, iso and revet fill rows 1 to 8 only and ignore
        ' B9.
        If ChapeSelec = True Then
            ' Inside this branch no later family is looked at. Chape is tested first, then dalle,
            ' iso, revet and sol. So if ChapeSelec and IsoSelec were both True, only the chape
            ' entry is copied, and both flags are then cleared below anyway.
            If B1 = True Then
                ' The row flags are tested from B1 upward and the first True one wins. With B3 and
                ' B5 both True, only row 3 is filled and row 5 keeps its old text. All four boxes
                ' of the chosen row are overwritten together, replacing whatever that row showed
                ' before.
                TB_typecomp_1.Text = Liste_Chape_Interm(17).TypeMat
                ' Each line indexes the list afresh instead of holding the entry once. With
                ' zero-based indexing, as for a .NET array or List, 17 is the eighteenth item. So
                ' a list holding only 17 items fails on the first of these lookups.
                TB_typemat_1.Text = Liste_Chape_Interm(17).Nom
                ' Epbase and lambda go straight into Text. If they are numeric, Visual Basic turns
                ' them into strings using the current culture. A value of 0.035 would then show as
                ' 0,035 under a French culture, and any later parse of these boxes has to read
                ' them back the same way.
                TB_ep_1.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(17).lambda
            ElseIf B2 = True Then
                ' Reached only when B1 is False. The copy is the same four-box mapping as row 1,
                ' shifted to the row 2 controls.
                TB_typecomp_2.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(17).Nom
                TB_ep_2.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(17).Nom
                TB_ep_3.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(17).Nom
                TB_ep_4.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(17).Nom
                TB_ep_5.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(17).Nom
                TB_ep_6.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(17).Nom
                TB_ep_7.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(17).lambda
            ElseIf B8 = True Then
                ' Row 8 is the last row this family can fill. If B9 is the only row flag set, no
                ' box changes here, yet ChapeSelec is still cleared at the end, so the chape
                ' choice is lost without effect.
                TB_typecomp_8.Text = Liste_Chape_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(17).Nom
                TB_ep_8.Text = Liste_Chape_Interm(17).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(17).lambda
            End If
        ElseIf DalleSelec = True Then
            ' The dalle branch mirrors the chape one box for box and differs only in the list it
            ' reads. A change to how one row maps its fields needs the same change in every family
            ' branch, or the families will fill rows differently.
            If B1 = True Then
                ' Reached only when ChapeSelec is False and DalleSelec is True. The same B1-first
                ' precedence picks the row.
                TB_typecomp_1.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(17).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(17).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(17).lambda
            End If
        ElseIf IsoSelec = True Then
            ' For example, with IsoSelec and B4 True, row 4 gets TypeMat, Nom, Epbase and lambda
            ' from Liste_Iso_Interm(17). Rows 1 to 3 and 5 to 8 are left as they were.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(17).Nom
                TB_ep_1.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(17).Nom
                TB_ep_2.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(17).Nom
                TB_ep_3.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(17).Nom
                TB_ep_4.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(17).Nom
                TB_ep_5.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(17).Nom
                TB_ep_6.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(17).Nom
                TB_ep_7.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(17).lambda
            ElseIf B8 = True Then
                ' As in the other four-box families, row 8 is the lowest-priority row this branch
                ' can reach. It is written only when B1 to B7 are all False.
                TB_typecomp_8.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(17).Nom
                TB_ep_8.Text = Liste_Iso_Interm(17).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(17).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Revet is the last of the families that write all four boxes. The ground branch after
            ' it uses a three-box layout.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(17).Nom
                TB_ep_1.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(17).Nom
                TB_ep_2.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(17).Nom
                TB_ep_3.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(17).Nom
                TB_ep_4.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(17).Nom
                TB_ep_5.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(17).Nom
                TB_ep_6.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(17).Nom
                TB_ep_7.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(17).lambda
            ElseIf B8 = True Then
                ' Row 8 again ends the chain, so a lone B9 leaves the display unchanged while
                ' RevetSelec is still cleared below.
                TB_typecomp_8.Text = Liste_Revet_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(17).Nom
                TB_ep_8.Text = Liste_Revet_Interm(17).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(17).lambda
            End If
        ElseIf SolSelec = True Then
            ' The ground branch writes no thickness box, so the row keeps whatever thickness it
            ' already shows. It starts at B2. If B1 is the only row flag set, nothing is written
            ' and the flags are still cleared below. This is the only branch that can fill row 9.
            If B2 = True Then
                ' Only the type, name and lambda are copied, and TB_ep_2 is left as it was. A
                ' thickness entered or copied earlier therefore stays paired with the new ground
                ' material's lambda. With B1 and B2 both True, row 2 is filled here even though
                ' the other families would have chosen row 1.
                TB_typecomp_2.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(17).lambda
            ElseIf B9 = True Then
                ' Row 9 is tested last, so it is filled only when B2 to B8 are all False. B1 being
                ' True does not block it, because B1 is never tested in this branch. With only B1
                ' and B9 set, row 9 receives the ground entry.
                TB_typecomp_9.Text = Liste_Sol_Interm(17).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(17).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(17).lambda
            End If
        End If
        ' This is reached whether or not anything was written. Dispo becomes True and all five
        ' family flags go back to False, so another click on this button writes nothing until a
        ' family is chosen again. B1 to B9 are not reset here, so the row choice outlives the
        ' family choice.
        Dispo = True
        ' The family flags are cleared only after the copy because the branches above decide on
        ' them. Clearing them first would make every click fall through every test and write
        ' nothing. The five assignments do not depend on one another, so their order has no
        ' effect.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False
    End Sub
End Class
