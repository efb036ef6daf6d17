Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three lists are read by fixed position, not by name or id. Button_18 reads index 8, so a
    ''' list needs at least 9 entries. Button_23 reads index 13, so it needs at least 14. A shorter
    ''' list throws ArgumentOutOfRangeException, and a list left as Nothing throws
    ''' NullReferenceException, but only when that category flag is the one selected.
    ''' </summary>

    ''' <summary>
    ''' Copies the material at index 8 of the selected category list into the four boxes of the
    ''' selected layer. effacerButtons_10 runs and BT_retour is hidden before any box is written.
    ''' Both happen even when no category or layer flag is set, in which case no box changes.
    ''' </summary>
    Private Sub Button_18_Click(sender As System.Object, e As System.EventArgs) Handles Button_18.Click
        ' No exception is caught here. If the list lookup below throws, this call and the next
        ' line have already taken effect, but the flag reset and Dispo at the end are skipped. The
        ' selected category flag then stays True for the next click.
        effacerButtons_10()
        ' No path through this handler makes BT_retour visible again, so it stays hidden after
        ' every click, whether or not a row was filled.
        BT_retour.Visible = False
        ' Exactly one of the three branches runs at most. Which list is indexed depends only on
        ' the first True category flag.
        If IsoSelec Then
            ' Every layer branch follows the same mapping from one list element: TypeMat goes to
            ' TB_typecomp_N, Nom to TB_typemat_N, Epbase to TB_ep_N and lambda to TB_lambda_N.
            ' Adding a layer or a field means repeating it in all nine branches of all three
            ' categories, in both handlers.
            If B1 Then
                ' The same element is indexed four times. If the list is changed between these
                ' reads, the four boxes could show data from different entries.
                TB_typecomp_1.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(8).Nom
                TB_ep_1.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(8).lambda
            ElseIf B2 Then
                ' B1 to B9 are tested in order, and only the first True one picks boxes. For
                ' example, with B2 and B5 both True, only the four row-2 boxes get entry 8, and
                ' the row-5 boxes keep whatever they held.
                TB_typecomp_2.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(8).Nom
                TB_ep_2.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(8).Nom
                TB_ep_3.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(8).Nom
                TB_ep_4.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(8).Nom
                TB_ep_5.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(8).lambda
            ElseIf B6 Then
                ' Each branch writes only its own row's four boxes. This handler changes no box of
                ' any other row, so earlier picks for other rows survive this click.
                TB_typecomp_6.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(8).Nom
                TB_ep_6.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(8).Nom
                TB_ep_7.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(8).Nom
                TB_ep_8.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(8).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(8).Nom
                TB_ep_9.Text = Liste_Iso_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(8).lambda
            End If
        ElseIf StrucPortSelec Then
            ' Example: IsoSelec False, StrucPortSelec True and B4 True give TB_typecomp_4 the
            ' TypeMat of Liste_StrucPort_Interm(8), and the other three row-4 boxes come from that
            ' same entry. Liste_Iso_Interm is not read on this path, so its length does not matter
            ' here.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(8).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(8).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(8).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(8).lambda
            End If
        ElseIf HabillageSelec Then
            ' This branch is reached only when both earlier category flags are False. With
            ' IsoSelec and HabillageSelec both True, this list is never indexed, so a short or
            ' Nothing Liste_Habillage_Interm raises nothing on that click.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(8).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(8).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(8).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(8).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(8).lambda
            End If
        End If

        ' Dispo is set True on every click, whether or not a box was filled. Clearing the three
        ' category flags afterwards means a second click writes nothing until a category is chosen
        ' again. The layer flags are left as they are.
        Dispo = True
        ' These lines are reached only when the indexing above did not throw. Afterwards all three
        ' category flags are False, so the next click on Button_18 or Button_23 writes no box
        ' unless a category flag is set True again in between.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False
    End Sub
    ''' <summary>
    ''' Same behaviour as Button_18, but copies the element at index 13 of the selected category
    ''' list. It has the same precondition on list length, and the same precedence of category over
    ''' layer flags.
    ''' </summary>
    Private Sub Button_23_Click(sender As System.Object, e As System.EventArgs) Handles Button_23.Click
        ' The ordering is the same as in Button_18. These two lines run before any list is
        ' indexed, so on a list shorter than 14 entries they still take effect, while the flag
        ' reset and Dispo at the end are skipped.
        effacerButtons_10()
        BT_retour.Visible = False
        ' Comparing to True gives the same result as the bare flag tests in Button_18. The order
        ' of the three category tests is the same.
        If IsoSelec = True Then
            ' Only the index differs from Button_18. With the same flags set, Button_18 shows
            ' entry 8 and this handler shows entry 13, so reordering a list changes what both
            ' buttons put into the row.
            If B1 Then
                ' Same field mapping as in Button_18: TypeMat, Nom, Epbase and lambda go to the
                ' typecomp, typemat, ep and lambda boxes of the chosen layer.
                TB_typecomp_1.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(13).Nom
                TB_ep_1.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(13).lambda
            ElseIf B2 Then
                ' As in Button_18, B1 takes precedence over B2 and every later test. This branch
                ' runs only when B1 is False, and it leaves row 1 untouched.
                TB_typecomp_2.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(13).Nom
                TB_ep_2.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(13).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(13).Nom
                TB_ep_3.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(13).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(13).Nom
                TB_ep_4.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(13).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(13).Nom
                TB_ep_5.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(13).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(13).Nom
                TB_ep_6.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(13).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(13).Nom
                TB_ep_7.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(13).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(13).Nom
                TB_ep_8.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(13).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(13).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(13).Nom
                TB_ep_9.Text = Liste_Iso_Interm(13).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(13).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' This branch is reached only when IsoSelec is False. For example, StrucPortSelec and
            ' B9 True fill the row-9 boxes from Liste_StrucPort_Interm(13). B1 through B8 must all
            ' be False for that row to be chosen.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(13).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(13).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(13).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(13).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(13).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' If all three category tests fail, control falls through to the reset with no list
            ' read and no box written. On that click even lists left as Nothing cause no
            ' exception.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(13).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(13).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(13).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(13).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(13).lambda
            End If
        End If
        ' Here the flags are cleared before Dispo is set, the reverse of Button_18. Nothing runs
        ' between these assignments, so both handlers end in the same state: all three category
        ' flags False and Dispo True.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False
        ' Dispo becomes True here on every path through this handler, including when no category
        ' flag was set and nothing was written.
        Dispo = True

    End Sub
End Class
