Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies entry 6 of the list for the active category into the active row. Each button
    ''' hardcodes its own entry, and that same index is used in all three lists. The list for the
    ''' active category must hold an entry at that index when the button is clicked.
    ''' </summary>
    Private Sub Button_16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_16.Click
        ' This call and hiding BT_retour run before any flag is checked. They happen on every
        ' click, even when nothing ends up written.
        effacerButtons_10()
        ' Nothing in either handler makes BT_retour visible again, so it stays hidden after this
        ' click until some other code shows it. The hiding sits outside every branch, so the
        ' button also disappears on a click that copies nothing.
        BT_retour.Visible = False
        ' If no category flag is true, no row is written, but the flags below are still reset and
        ' Dispo is still set. If the category branch runs with none of B1 to B9 true, it writes
        ' nothing and the pick is lost the same way.
        If IsoSelec Then
            ' The nine flags are tested as one ElseIf chain, so at most one row is written per
            ' click and the lowest-numbered true flag wins. For example, with B2 and B5 both true,
            ' only the row 2 boxes change and row 5 keeps its earlier text.
            If B1 = True Then
                ' The four fields of one entry are copied one after another into the same row. A
                ' new catalogue field needs a matching box and a line here in every branch.
                Me.TB_typecomp_1.Text = Liste_Iso_Interm(6).TypeMat
                ' Each line reads Liste_Iso_Interm(6) again instead of keeping the entry in a
                ' local. If the list is a zero-based array or List, index 6 is its seventh
                ' element, so the list needs at least seven entries. Otherwise the first lookup
                ' throws and nothing after it in the handler runs, including Dispo and the flag
                ' resets.
                Me.TB_typemat_1.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_1.Text = Liste_Iso_Interm(6).Epbase
                ' Epbase and lambda are assigned straight to Text, so the box shows whatever text
                ' VB produces from the stored value on assignment. This handler applies no
                ' rounding or unit formatting of its own.
                Me.TB_lambda_1.Text = Liste_Iso_Interm(6).lambda
            ElseIf B2 Then
                ' This branch is reached only when B1 tests false. Each later branch likewise runs
                ' only when every lower-numbered flag is false.
                Me.TB_typecomp_2.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_2.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_2.Text = Liste_Iso_Interm(6).lambda

            ElseIf B3 Then
                ' Rows 3 to 9 repeat the same four assignments with only the box suffix changing.
                ' If a row's boxes are renamed, the change must be made in all three category
                ' blocks of both handlers, six places in all.
                Me.TB_typecomp_3.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_3.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_3.Text = Liste_Iso_Interm(6).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_4.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_4.Text = Liste_Iso_Interm(6).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_5.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_5.Text = Liste_Iso_Interm(6).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_6.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_6.Text = Liste_Iso_Interm(6).lambda
            ElseIf B7 Then
                Me.TB_typecomp_7.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_7.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_7.Text = Liste_Iso_Interm(6).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_8.Text = Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_8.Text = Liste_Iso_Interm(6).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Liste_Iso_Interm(6).Nom
                Me.TB_ep_9.Text = Liste_Iso_Interm(6).Epbase
                ' After this branch, control jumps past the StrucPort and Habillage blocks even if
                ' their flags are also true, because all three blocks sit in one If/ElseIf.
                Me.TB_lambda_9.Text = Liste_Iso_Interm(6).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' This block is reached only when IsoSelec is false. If both IsoSelec and
            ' StrucPortSelec are true, the Liste_Iso_Interm entry is written and this list is
            ' never read. The category order is Iso, then StrucPort, then Habillage.
            If B1 = True Then
                ' Only the source list changes from the first block; the row selection and the
                ' four box pairs are identical.
                Me.TB_typecomp_1.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_1.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_1.Text = Liste_StrucPort_Interm(6).lambda
            ElseIf B2 Then
                Me.TB_typecomp_2.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_2.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_2.Text = Liste_StrucPort_Interm(6).lambda

            ElseIf B3 Then
                Me.TB_typecomp_3.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_3.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_3.Text = Liste_StrucPort_Interm(6).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_4.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_4.Text = Liste_StrucPort_Interm(6).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_5.Text = Liste_StrucPort_Interm(6).Epbase
                ' For instance, with IsoSelec false, StrucPortSelec true and B5 the first true
                ' flag, TB_typecomp_5 gets Liste_StrucPort_Interm(6).TypeMat and TB_ep_5 gets its
                ' Epbase.
                Me.TB_lambda_5.Text = Liste_StrucPort_Interm(6).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_6.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_6.Text = Liste_StrucPort_Interm(6).lambda
            ElseIf B7 Then
                Me.TB_typecomp_7.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_7.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_7.Text = Liste_StrucPort_Interm(6).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_8.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_8.Text = Liste_StrucPort_Interm(6).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_StrucPort_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Liste_StrucPort_Interm(6).Nom
                Me.TB_ep_9.Text = Liste_StrucPort_Interm(6).Epbase
                Me.TB_lambda_9.Text = Liste_StrucPort_Interm(6).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' Habillage has the lowest priority of the three categories. Its list is read only
            ' when IsoSelec and StrucPortSelec are both false at the time of the click.
            If B1 = True Then
                Me.TB_typecomp_1.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_1.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_1.Text = Liste_Habillage_Interm(6).lambda
            ElseIf B2 Then
                Me.TB_typecomp_2.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_2.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_2.Text = Liste_Habillage_Interm(6).lambda

            ElseIf B3 Then
                Me.TB_typecomp_3.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_3.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_3.Text = Liste_Habillage_Interm(6).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_4.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_4.Text = Liste_Habillage_Interm(6).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_5.Text = Liste_Habillage_Interm(6).Epbase
                ' With HabillageSelec the only category flag set, B1 to B4 false and B5 true, the
                ' row 5 boxes receive entry 6 of Liste_Habillage_Interm. Any text already in those
                ' boxes, including hand-typed values, is replaced, not merged.
                Me.TB_lambda_5.Text = Liste_Habillage_Interm(6).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_6.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_6.Text = Liste_Habillage_Interm(6).lambda
            ElseIf B7 Then
                Me.TB_typecomp_7.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_7.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_7.Text = Liste_Habillage_Interm(6).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_8.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_8.Text = Liste_Habillage_Interm(6).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_Habillage_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Liste_Habillage_Interm(6).Nom
                Me.TB_ep_9.Text = Liste_Habillage_Interm(6).Epbase
                Me.TB_lambda_9.Text = Liste_Habillage_Interm(6).lambda
            End If
        End If
        ' gestion des booléens
        Dispo = True
        ' Clearing all three category flags means a second click without a new category pick
        ' writes nothing. B1 to B9 are not touched here, so the next category pick still lands in
        ' the same row as before.
        IsoSelec = False
        ' Every path that does not throw ends in the same state: Dispo true and all three category
        ' flags false, whatever combination of flags the handler started with.
        StrucPortSelec = False
        HabillageSelec = False
    End Sub
    ''' <summary>
    ''' Same steps as Button_16_Click but reads entry 7. Changes to the row chain, the field mapping
    ''' or the flag resets must be made in both handlers to keep them in step.
    ''' </summary>
    Private Sub Button_17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_17.Click
        ' These are the same two steps as in Button_16_Click, in the same order. effacerButtons_10
        ' runs before any list is read, so its effect happens even if a lookup below fails.
        effacerButtons_10()
        BT_retour.Visible = False
        ' For example, with IsoSelec and B3 true, clicking this button fills TB_typecomp_3,
        ' TB_typemat_3, TB_ep_3 and TB_lambda_3 from Liste_Iso_Interm(7).
        If IsoSelec Then
            ' This handler uses index 7. With a zero-based list this is the eighth entry, so
            ' Button_17 needs one more entry than Button_16 in the active category's list.
            If B1 = True Then
                ' Each button is tied to one fixed index: Button_16 to 6 and Button_17 to 7.
                ' Moving an entry within a list changes which entry a button copies, with no
                ' change to this code.
                Me.TB_typecomp_1.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_1.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_1.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_1.Text = Liste_Iso_Interm(7).lambda
            ElseIf B2 Then
                Me.TB_typecomp_2.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_2.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_2.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_2.Text = Liste_Iso_Interm(7).lambda

            ElseIf B3 Then
                Me.TB_typecomp_3.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_3.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_3.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_3.Text = Liste_Iso_Interm(7).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_4.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_4.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_4.Text = Liste_Iso_Interm(7).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_5.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_5.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_5.Text = Liste_Iso_Interm(7).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_6.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_6.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_6.Text = Liste_Iso_Interm(7).lambda
            ElseIf B7 Then
                ' Text written here overwrites whatever the row held. There is no check that the
                ' row was empty first.
                Me.TB_typecomp_7.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_7.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_7.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_7.Text = Liste_Iso_Interm(7).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_8.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_8.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_8.Text = Liste_Iso_Interm(7).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_Iso_Interm(7).TypeMat
                Me.TB_typemat_9.Text = Liste_Iso_Interm(7).Nom
                Me.TB_ep_9.Text = Liste_Iso_Interm(7).Epbase
                Me.TB_lambda_9.Text = Liste_Iso_Interm(7).lambda
            End If
        ElseIf StrucPortSelec Then
            ' This StrucPort block is reached only when IsoSelec is false, the same category order
            ' as in Button_16_Click.
            If B1 = True Then
                Me.TB_typecomp_1.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_1.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_1.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_1.Text = Liste_StrucPort_Interm(7).lambda
            ElseIf B2 Then
                Me.TB_typecomp_2.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_2.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_2.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_2.Text = Liste_StrucPort_Interm(7).lambda

            ElseIf B3 Then
                Me.TB_typecomp_3.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_3.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_3.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_3.Text = Liste_StrucPort_Interm(7).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_4.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_4.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_4.Text = Liste_StrucPort_Interm(7).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_5.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_5.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_5.Text = Liste_StrucPort_Interm(7).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_6.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_6.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_6.Text = Liste_StrucPort_Interm(7).lambda
            ElseIf B7 Then
                Me.TB_typecomp_7.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_7.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_7.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_7.Text = Liste_StrucPort_Interm(7).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_8.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_8.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_8.Text = Liste_StrucPort_Interm(7).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_StrucPort_Interm(7).TypeMat
                Me.TB_typemat_9.Text = Liste_StrucPort_Interm(7).Nom
                Me.TB_ep_9.Text = Liste_StrucPort_Interm(7).Epbase
                Me.TB_lambda_9.Text = Liste_StrucPort_Interm(7).lambda
            End If
        ElseIf HabillageSelec Then
            ' This block runs only when neither of the other two category flags is true. When none
            ' of the three is true, control skips straight to the resets below and the row boxes
            ' keep their text.
            If B1 = True Then
                Me.TB_typecomp_1.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_1.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_1.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_1.Text = Liste_Habillage_Interm(7).lambda
            ElseIf B2 Then
                Me.TB_typecomp_2.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_2.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_2.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_2.Text = Liste_Habillage_Interm(7).lambda

            ElseIf B3 Then
                Me.TB_typecomp_3.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_3.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_3.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_3.Text = Liste_Habillage_Interm(7).lambda
            ElseIf B4 Then
                Me.TB_typecomp_4.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_4.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_4.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_4.Text = Liste_Habillage_Interm(7).lambda

            ElseIf B5 Then
                Me.TB_typecomp_5.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_5.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_5.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_5.Text = Liste_Habillage_Interm(7).lambda

            ElseIf B6 Then
                Me.TB_typecomp_6.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_6.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_6.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_6.Text = Liste_Habillage_Interm(7).lambda
            ElseIf B7 Then
                Me.TB_typecomp_7.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_7.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_7.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_7.Text = Liste_Habillage_Interm(7).lambda

            ElseIf B8 Then
                Me.TB_typecomp_8.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_8.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_8.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_8.Text = Liste_Habillage_Interm(7).lambda
            ElseIf B9 Then
                Me.TB_typecomp_9.Text = Liste_Habillage_Interm(7).TypeMat
                Me.TB_typemat_9.Text = Liste_Habillage_Interm(7).Nom
                Me.TB_ep_9.Text = Liste_Habillage_Interm(7).Epbase
                Me.TB_lambda_9.Text = Liste_Habillage_Interm(7).lambda
            End If
        End If
        ' gestion des booléens
        Dispo = True
        ' As in Button_16_Click, the B flags are left as they are, so the targeted row carries
        ' over to the next pick.
        IsoSelec = False
        ' This flag is cleared along with the others whichever block ran. For example, after a
        ' StrucPort pick into row 4, StrucPortSelec returns to false and a second click of this
        ' button leaves row 4 holding the entry 7 values already written.
        StrucPortSelec = False
        HabillageSelec = False
    End Sub
End Class
