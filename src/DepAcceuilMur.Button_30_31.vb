Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button_30 is tied to entry 20 of whichever list is active. Each material button reads a
    ''' fixed index. For example, Button_31 reads 21, so button k maps to index k minus 10.
    ''' </summary>
    Private Sub Button_30_Click(sender As System.Object, e As System.EventArgs) Handles Button_30.Click
        ' Runs before any row text box is written, and runs even when no category flag or row flag
        ' is set.
        effacerButtons_10()
        ' Hidden before the row is filled, so it stays hidden even when nothing is copied.
        BT_retour.Visible = False

        ' The category is chosen before the row. Changing the order of the three tests changes
        ' which list wins when several flags are True.
        If IsoSelec = True Then
            ' Only the first True row flag is filled. If B1 to B9 are all False, no text box
            ' changes.
            If B1 = True Then
                ' Index 20 must exist in Liste_Iso_Interm whenever this button can be clicked with
                ' IsoSelec set.
                TB_typecomp_1.Text = Liste_Iso_Interm(20).TypeMat
                ' TypeMat goes to the typecomp box and Nom goes to the typemat box, so box names
                ' and field names do not line up; this pairing repeats in all 27 row branches of
                ' each handler, so a change to it must be copied to every one of them.
                TB_typemat_1.Text = Liste_Iso_Interm(20).Nom
                ' Epbase is the thickness and lambda is the thermal conductivity. Both go straight
                ' into Text with no formatting, so they show in whatever form the assignment
                ' produces.
                TB_ep_1.Text = Liste_Iso_Interm(20).Epbase
                ' An exception from any of these reads leaves the handler before the flag resets
                ' and the Dispo assignment at the end, so IsoSelec stays True and Dispo is not set
                ' by this click.
                TB_lambda_1.Text = Liste_Iso_Interm(20).lambda
            ElseIf B2 = True Then
                ' Reached only when B1 is False; with B1 and B2 both True, row 1 is filled and row
                ' 2 keeps its previous text.
                TB_typecomp_2.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(20).Nom
                TB_ep_2.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(20).lambda
            ElseIf B3 = True Then
                ' Row 3 is filled only when B1 and B2 are both False, so B3 and B7 True together
                ' fills row 3 and leaves row 7 unchanged.
                TB_typecomp_3.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(20).Nom
                TB_ep_3.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(20).lambda
            ElseIf B4 = True Then
                ' Each row branch writes the four boxes of its own row and no other, so rows that
                ' are not selected keep whatever text they held before the click.
                TB_typecomp_4.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(20).Nom
                TB_ep_4.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(20).lambda
            ElseIf B5 = True Then
                ' Trace for IsoSelec True with only B5 True: the first four row tests fail, these
                ' lines copy entry 20's TypeMat, Nom, Epbase and lambda into the row 5 boxes, and
                ' all three category flags are then cleared.
                TB_typecomp_5.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(20).Nom
                TB_ep_5.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(20).lambda
            ElseIf B6 = True Then
                ' The list is indexed again on each of the four lines rather than through a local,
                ' so a change to the index must be made on all four lines of the row.
                TB_typecomp_6.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(20).Nom
                TB_ep_6.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(20).lambda
            ElseIf B7 = True Then
                ' Higher rows are tested later, so a True flag on a lower row hides a True flag on
                ' this row for this click.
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
                ' B9 is the last row test and the If has no Else, so when none of B1 to B9 is
                ' True, control goes straight to the flag resets.
                TB_typecomp_9.Text = Liste_Iso_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(20).Nom
                TB_ep_9.Text = Liste_Iso_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(20).lambda
            End If

        ElseIf StrucPortSelec = True Then
            ' Same row dispatch as the Iso branch, reading Liste_StrucPort_Interm at the same
            ' index 20.
            If B1 = True Then
                ' Index 20 must exist in Liste_StrucPort_Interm when StrucPortSelec is the active
                ' category.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(20).TypeMat
                ' This branch runs only when IsoSelec is False, so with IsoSelec and
                ' StrucPortSelec both True, the Iso list is read and Liste_StrucPort_Interm is not
                ' touched.
                TB_typemat_1.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B2 = True Then
                ' The row flags are shared by the three categories, so the same row is chosen
                ' whichever list is active.
                TB_typecomp_2.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B5 = True Then
                ' Trace for StrucPortSelec True, IsoSelec False and only B5 True: entry 20 of
                ' Liste_StrucPort_Interm fills the row 5 boxes, then all three category flags are
                ' cleared.
                TB_typecomp_5.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(20).lambda
            ElseIf B9 = True Then
                ' Last row test of this category; with no row flag True, Liste_StrucPort_Interm is
                ' not read at all, so its length does not matter for that click.
                TB_typecomp_9.Text = Liste_StrucPort_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(20).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(20).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(20).lambda
            End If

        ElseIf HabillageSelec = True Then
            ' Same row dispatch, reading Liste_Habillage_Interm at index 20.
            If B1 = True Then
                ' Index 20 must exist in Liste_Habillage_Interm when HabillageSelec is the active
                ' category.
                TB_typecomp_1.Text = Liste_Habillage_Interm(20).TypeMat
                ' Reached only when IsoSelec and StrucPortSelec are both False, which gives
                ' Habillage the lowest priority of the three categories.
                TB_typemat_1.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(20).lambda
            ElseIf B9 = True Then
                ' With HabillageSelec True and only B9 True, entry 20 of Liste_Habillage_Interm
                ' lands in the row 9 boxes; with no row flag True, this branch reads nothing.
                TB_typecomp_9.Text = Liste_Habillage_Interm(20).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(20).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(20).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(20).lambda
            End If
        End If
        ' All three category flags are cleared, not only the one that was used, so a later
        ' material click copies nothing unless a category flag is True again when its tests run.
        IsoSelec = False
        ' Cleared even when StrucPort was not the branch taken, so a True flag that lost to
        ' IsoSelec does not carry over to the next click.
        StrucPortSelec = False
        ' The resets sit after the whole If, so they run on every path that does not throw,
        ' including the one where no category flag was True and no list was read.
        HabillageSelec = False
        ' Set even when no row was filled, for example when every row flag is False.
        Dispo = True

    End Sub

    ''' <summary>
    ''' Button_31 repeats Button_30 but reads entry 21 of the active list. Any change to the
    ''' dispatch must be made in both handlers, or the two buttons will fill rows differently.
    ''' </summary>
    Private Sub Button_31_Click(sender As System.Object, e As System.EventArgs) Handles Button_31.Click
        ' Runs before any row text box is written, as in Button_30.
        effacerButtons_10()
        ' The back button is hidden on every click of this handler, before the category and row
        ' tests, and nothing in this handler shows it again.
        BT_retour.Visible = False

        ' The category test order is the same as in Button_30: Iso first, then StrucPort, then
        ' Habillage.
        If IsoSelec = True Then
            ' Only the first True flag among B1 to B9 selects the row. With none True, nothing is
            ' copied.
            If B1 = True Then
                ' Index 21 must exist in Liste_Iso_Interm whenever this button can be clicked with
                ' IsoSelec set.
                TB_typecomp_1.Text = Liste_Iso_Interm(21).TypeMat
                ' Same box pairing as in Button_30 (TypeMat to typecomp, Nom to typemat, Epbase to
                ' ep, lambda to lambda); only the index differs.
                TB_typemat_1.Text = Liste_Iso_Interm(21).Nom
                TB_ep_1.Text = Liste_Iso_Interm(21).Epbase
                ' As in Button_30, an exception from any read here leaves the handler before the
                ' flag resets, so IsoSelec stays True and Dispo is not set.
                TB_lambda_1.Text = Liste_Iso_Interm(21).lambda
            ElseIf B2 = True Then
                ' Row 2 again needs B1 False; clicking Button_30 and then Button_31 with B1 still
                ' True overwrites row 1 with entry 21, provided a category flag is True when
                ' Button_31's tests run.
                TB_typecomp_2.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(21).Nom
                TB_ep_2.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(21).Nom
                TB_ep_3.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(21).Nom
                TB_ep_4.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(21).lambda
            ElseIf B5 = True Then
                ' Trace for IsoSelec True and only B5 True: the four row 5 boxes take entry 21's
                ' values, replacing any entry 20 values a previous Button_30 click put there.
                TB_typecomp_5.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(21).Nom
                TB_ep_5.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(21).Nom
                TB_ep_6.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(21).Nom
                TB_ep_7.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(21).Nom
                TB_ep_8.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(21).lambda
            ElseIf B9 = True Then
                ' Last row test; with B1 to B9 all False, Liste_Iso_Interm is not read, and this
                ' click does not depend on its length.
                TB_typecomp_9.Text = Liste_Iso_Interm(21).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(21).Nom
                TB_ep_9.Text = Liste_Iso_Interm(21).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(21).lambda
            End If

        ElseIf StrucPortSelec = True Then
            ' Same row dispatch as the Iso branch, at index 21.
            If B1 = True Then
                ' Index 21 must exist in Liste_StrucPort_Interm when StrucPortSelec is the active
                ' category.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(21).TypeMat
                ' StrucPort is tested only after Iso, so with both flags True, this button reads
                ' Liste_Iso_Interm(21) and never this list, as Button_30 does at index 20.
                TB_typemat_1.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B2 = True Then
                ' The same flag values pick the same row here as in the Iso branch, because B1 to
                ' B9 are shared by all three categories.
                TB_typecomp_2.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(21).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(21).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(21).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(21).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(21).lambda
            End If

        ElseIf HabillageSelec = True Then
            ' Same row dispatch, reading Liste_Habillage_Interm at index 21.
            If B1 = True Then
                ' Index 21 must exist in Liste_Habillage_Interm when HabillageSelec is the active
                ' category.
                TB_typecomp_1.Text = Liste_Habillage_Interm(21).TypeMat
                ' This branch runs only when IsoSelec and StrucPortSelec are both False, the same
                ' lowest priority Habillage has in Button_30.
                TB_typemat_1.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(21).lambda
            ElseIf B9 = True Then
                ' Last row test of the last category; if no flag at all was True, the click
                ' changes no text box but still clears the category flags and sets Dispo.
                TB_typecomp_9.Text = Liste_Habillage_Interm(21).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(21).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(21).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(21).lambda
            End If
        End If
        ' As in Button_30, the flags are cleared on every non-throwing path, so after either
        ' button runs, a category flag must be True again before the next material click copies
        ' anything.
        IsoSelec = False
        StrucPortSelec = False
        ' This handler does not assign B1 to B9 itself, so it leaves the row choice as it was
        ' while clearing the category choice.
        HabillageSelec = False
        ' Set on every click, whether or not a row was filled.
        Dispo = True

    End Sub

End Class
