' Fills one row of material text boxes from a chosen entry of one of three lists. The click
' handlers share form state: IsoSelec, StrucPortSelec and HabillageSelec pick the source list, and
' B1 to B9 pick which of nine rows of TB_typecomp, TB_typemat, TB_ep and TB_lambda boxes gets the
' values. Button_14 reads index 4 and Button_15 reads index 5, so the button number minus 10 gives
' the list index. One of the three list flags must be set before the click. Each handler then sets
' Dispo to True and clears all three flags, so a second click without a fresh selection changes no
' text box.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies entry 4 of the selected list into the selected row. Both tests are If/ElseIf chains,
    ''' so when several flags are True only the first one counts. IsoSelec comes before
    ''' StrucPortSelec, which comes before HabillageSelec, and B1 comes before B2 and so on through
    ''' B9.
    ''' </summary>
    Private Sub Button_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_14.Click
        ' This call runs first, before any text box is written, so its effect on the form happens
        ' even when no list flag is set and nothing is copied.
        Me.effacerButtons_10()
        ' BT_retour is hidden on every path through this handler, whether or not a value is
        ' copied.
        BT_retour.Visible = False

        ' Only one source list is read per click. If none of the three list flags is True, this
        ' whole block is skipped and only the resets at the end run.
        If IsoSelec = True Then
            ' If none of B1 to B9 is True, nothing is written to any row, but the list flag is
            ' still cleared by the resets at the end. The selection is then lost.
            If B1 = True Then
                ' Each row takes four fields from the same entry. TypeMat goes to the typecomp
                ' box, Nom to the typemat box, Epbase to the ep box and lambda to the lambda box.
                ' This read needs an entry at index 4 to exist in the list.
                TB_typecomp_1.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(4).Nom
                ' Epbase and lambda are assigned straight to Text, so the boxes show whatever text
                ' those values produce. No formatting or rounding is applied here.
                TB_ep_1.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(4).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(4).Nom
                TB_ep_2.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(4).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(4).Nom
                TB_ep_3.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(4).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(4).Nom
                TB_ep_4.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(4).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(4).Nom
                TB_ep_5.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(4).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(4).Nom
                TB_ep_6.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(4).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(4).Nom
                TB_ep_7.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(4).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(4).Nom
                TB_ep_8.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(4).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(4).Nom
                TB_ep_9.Text = Liste_Iso_Interm(4).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(4).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' Same row selection as the IsoSelec branch, but the four values come from
            ' Liste_StrucPort_Interm(4). This branch is reached only when IsoSelec is False.
            If B1 = True Then
                ' Same field-to-box pairing as the other branches, with TypeMat in the typecomp
                ' box and Nom in the typemat box. Keep it consistent if rows are added.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(4).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(4).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(4).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(4).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' Third source list, reached only when IsoSelec and StrucPortSelec are both False.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(4).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(4).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(4).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(4).Epbase
                ' B9 is the last flag tested, so no row beyond the ninth is filled from this list.
                TB_lambda_9.Text = Liste_Habillage_Interm(4).lambda
            End If
        End If

        ' These resets sit outside the If blocks. They run after any copy and also when nothing
        ' was copied, so Dispo becomes True on every click of this button.
        Dispo = True
        ' Clearing all three list flags makes each selection single-use, and a later click on
        ' Button_14 or Button_15 writes nothing until a flag is set again. B1 to B9 are not reset
        ' here, so the chosen row carries over to the next selection.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

    End Sub

    ''' <summary>
    ''' Works exactly like Button_14_Click, except that every read uses index 5. Example: with
    ''' StrucPortSelec and B3 both True, TB_typecomp_3 gets Liste_StrucPort_Interm(5).TypeMat and
    ''' TB_typemat_3 gets its Nom. TB_ep_3 gets its Epbase and TB_lambda_3 its lambda. Then all
    ''' three list flags are cleared.
    ''' </summary>
    Private Sub Button_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_15.Click
        ' The same opening steps as Button_14 come before the copy and happen on every click,
        ' whether or not any flag is set.
        Me.effacerButtons_10()
        BT_retour.Visible = False

        ' Precedence matches Button_14. If more than one list flag is True, IsoSelec wins, then
        ' StrucPortSelec, then HabillageSelec.
        If IsoSelec = True Then
            ' Rows are tested from B1 down to B9, and only the first True flag is used, even if
            ' several are set.
            If B1 = True Then
                ' This read needs an entry at index 5 in the list. TypeMat and Nom go to the
                ' typecomp and typemat boxes in the same pairing as in the Button_14 handler.
                TB_typecomp_1.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(5).Nom
                TB_ep_1.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(5).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(5).Nom
                TB_ep_2.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(5).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(5).Nom
                TB_ep_3.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(5).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(5).Nom
                TB_ep_4.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(5).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(5).Nom
                TB_ep_5.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(5).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(5).Nom
                TB_ep_6.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(5).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(5).Nom
                TB_ep_7.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(5).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(5).Nom
                TB_ep_8.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(5).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(5).Nom
                TB_ep_9.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(5).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' StrucPortSelec branch for index 5. The B flags are tested in the same order, so B1
            ' takes priority over the rest.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(5).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(5).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(5).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(5).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' Habillage branch for index 5. It is reached only when the two earlier list flags are
            ' both False.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(5).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(5).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(5).Epbase
                ' Last row of the last branch. A click with none of B1 to B9 set leaves every text
                ' box as it was.
                TB_lambda_9.Text = Liste_Habillage_Interm(5).lambda
            End If
        End If

        ' Same resets as in Button_14. They run whether or not a row was filled, so Dispo is True
        ' after any click of this button.
        Dispo = True
        ' With all three list flags cleared, a repeated click writes nothing until a new list
        ' selection sets one again. B1 to B9 keep their values.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

    End Sub

End Class
