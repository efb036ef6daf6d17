' Fills one row of text boxes on the form from an element of one of three lists when Button_12 or
' Button_13 is clicked. Each handler picks the list by the first of IsoSelec, StrucPortSelec and
' HabillageSelec that is True. It picks the row by the first of B1 to B9 that is True, then copies
' TypeMat, Nom, Epbase and lambda into that row's TB_typecomp, TB_typemat, TB_ep and TB_lambda
' boxes. Button_12 always reads element 2 of the chosen list and Button_13 element 3. Both rely on
' flags set before the click, and each click sets Dispo to True and clears the three category
' flags, so a second click copies nothing until a category flag is set again.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies element 2 of the selected list into the selected row. The result depends on the
    ''' category and row flags as they stand at click time, and the handler has no local state. For
    ''' example, with IsoSelec and B4 True, TB_typecomp_4 receives Liste_Iso_Interm(2).TypeMat and
    ''' TB_lambda_4 receives Liste_Iso_Interm(2).lambda; nothing else is written.
    ''' </summary>
    Private Sub Button_12_Click(sender As System.Object, e As System.EventArgs) Handles Button_12.Click
        ' Runs first and on every click, even when no flag is set and nothing is copied, so its
        ' effect happens unconditionally before any text box is touched.
        effacerButtons_10()
        ' Hidden on every click, whichever branch runs or whether any branch runs at all.
        Me.BT_retour.Visible = False

        ' The category test is an If/ElseIf chain in a fixed order: Iso, then StrucPort, then
        ' Habillage. If IsoSelec and HabillageSelec are both True, only the Iso list is read. If
        ' none of the three is True, no text box changes but Dispo and the flag reset below still
        ' run.
        If IsoSelec = True Then
            ' Row flags are also tested in order B1 to B9 and only the first True one is used.
            ' With B2 and B7 both True, only row 2 is written. With none True, the chosen list is
            ' not read at all, so an out-of-range index cannot fail in that case.
            If B1 = True Then
                ' Element index 2 is fixed for this button, so the list must hold an element at
                ' index 2 whenever IsoSelec and a row flag are True, or this access fails. TypeMat
                ' goes to the typecomp box and Nom to the typemat box. The pairing is crossed
                ' relative to the names and is the same in every branch of both handlers.
                Me.TB_typecomp_1.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_1.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_1.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_1.Text = Liste_Iso_Interm(2).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_2.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_2.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_2.Text = Liste_Iso_Interm(2).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_3.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_3.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_3.Text = Liste_Iso_Interm(2).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_4.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_4.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_4.Text = Liste_Iso_Interm(2).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_5.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_5.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_5.Text = Liste_Iso_Interm(2).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_6.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_6.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_6.Text = Liste_Iso_Interm(2).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_7.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_7.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_7.Text = Liste_Iso_Interm(2).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_8.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_8.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_8.Text = Liste_Iso_Interm(2).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_Iso_Interm(2).TypeMat
                Me.TB_typemat_9.Text = Liste_Iso_Interm(2).Nom
                Me.TB_ep_9.Text = Liste_Iso_Interm(2).Epbase
                Me.TB_lambda_9.Text = Liste_Iso_Interm(2).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' Reached only when IsoSelec is not True. Row selection and the four-field mapping are
            ' identical to the Iso branch; only the source list differs.
            If B1 = True Then
                ' The three category branches are kept as parallel copies. A change to which field
                ' goes to which box must be made in all three branches here and in all three in
                ' Button_13 to keep the buttons consistent.
                Me.TB_typecomp_1.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_1.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_1.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_1.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_2.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_2.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_2.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_3.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_3.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_3.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_4.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_4.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_4.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_5.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_5.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_5.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_6.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_6.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_6.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_7.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_7.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_7.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_8.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_8.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_8.Text = Liste_StrucPort_Interm(2).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_StrucPort_Interm(2).TypeMat
                Me.TB_typemat_9.Text = Liste_StrucPort_Interm(2).Nom
                Me.TB_ep_9.Text = Liste_StrucPort_Interm(2).Epbase
                Me.TB_lambda_9.Text = Liste_StrucPort_Interm(2).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' Last category checked, so HabillageSelec only takes effect when both IsoSelec and
            ' StrucPortSelec are not True.
            If B1 = True Then
                ' Same precondition as the other lists: Liste_Habillage_Interm must have an
                ' element at index 2 when this branch and a row flag are active.
                Me.TB_typecomp_1.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_1.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_1.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_1.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_2.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_2.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_2.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_3.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_3.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_3.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_4.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_4.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_4.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_5.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_5.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_5.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_6.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_6.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_6.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_7.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_7.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_7.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_8.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_8.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_8.Text = Liste_Habillage_Interm(2).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_Habillage_Interm(2).TypeMat
                Me.TB_typemat_9.Text = Liste_Habillage_Interm(2).Nom
                Me.TB_ep_9.Text = Liste_Habillage_Interm(2).Epbase
                Me.TB_lambda_9.Text = Liste_Habillage_Interm(2).lambda
            End If
        End If

        ' Set on every click, whether or not any row was filled, so code that reads Dispo cannot
        ' tell from it alone that a copy happened.
        Dispo = True

        ' Clearing all three category flags makes each selection good for one click: the next
        ' click on Button_12 or Button_13 skips every branch until another part of the form sets a
        ' flag again. B1 to B9 are not cleared here, so the chosen row carries over to the next
        ' selection.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

    End Sub

    ''' <summary>
    ''' Same flow as Button_12 but reads element 3 of the chosen list. For example, with
    ''' StrucPortSelec and B1 True, TB_typecomp_1, TB_typemat_1, TB_ep_1 and TB_lambda_1 receive
    ''' TypeMat, Nom, Epbase and lambda of Liste_StrucPort_Interm(3).
    ''' </summary>
    Private Sub Button_13_Click(sender As System.Object, e As System.EventArgs) Handles Button_13.Click
        ' Called before any copying and on every click, as in Button_12.
        effacerButtons_10()
        ' Hidden unconditionally, matching Button_12.
        Me.BT_retour.Visible = False

        ' Same category priority as Button_12: Iso first, then StrucPort, then Habillage. Only the
        ' first True flag is used.
        If IsoSelec = True Then
            ' First True flag among B1 to B9 picks the row; if none is True, nothing is read or
            ' written in this branch.
            If B1 = True Then
                ' Index 3 is fixed for this button, so the Iso list needs at least the element at
                ' index 3 whenever this branch runs with a row flag set.
                Me.TB_typecomp_1.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_1.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_1.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_1.Text = Liste_Iso_Interm(3).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_2.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_2.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_2.Text = Liste_Iso_Interm(3).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_3.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_3.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_3.Text = Liste_Iso_Interm(3).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_4.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_4.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_4.Text = Liste_Iso_Interm(3).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_5.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_5.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_5.Text = Liste_Iso_Interm(3).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_6.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_6.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_6.Text = Liste_Iso_Interm(3).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_7.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_7.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_7.Text = Liste_Iso_Interm(3).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_8.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_8.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_8.Text = Liste_Iso_Interm(3).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_Iso_Interm(3).TypeMat
                Me.TB_typemat_9.Text = Liste_Iso_Interm(3).Nom
                Me.TB_ep_9.Text = Liste_Iso_Interm(3).Epbase
                Me.TB_lambda_9.Text = Liste_Iso_Interm(3).lambda
            End If
        ElseIf StrucPortSelec = True Then
            ' Runs only when IsoSelec is not True and StrucPortSelec is. The rows and fields are
            ' handled exactly as in the Iso branch above.
            If B1 = True Then
                ' Reads element 3 of Liste_StrucPort_Interm; that element must exist whenever this
                ' branch runs with a row flag set.
                Me.TB_typecomp_1.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_1.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_1.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_1.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_2.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_2.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_2.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_3.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_3.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_3.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_4.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_4.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_4.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_5.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_5.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_5.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_6.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_6.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_6.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_7.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_7.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_7.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_8.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_8.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_8.Text = Liste_StrucPort_Interm(3).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_StrucPort_Interm(3).TypeMat
                Me.TB_typemat_9.Text = Liste_StrucPort_Interm(3).Nom
                Me.TB_ep_9.Text = Liste_StrucPort_Interm(3).Epbase
                Me.TB_lambda_9.Text = Liste_StrucPort_Interm(3).lambda
            End If
        ElseIf HabillageSelec = True Then
            ' Checked last, so it applies only when neither of the other two category flags is
            ' True.
            If B1 = True Then
                ' Element 3 of Liste_Habillage_Interm must exist here too, or this line fails
                ' before any box in the row is filled.
                Me.TB_typecomp_1.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_1.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_1.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_1.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_2.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_2.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_2.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_3.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_3.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_3.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_4.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_4.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_4.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_5.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_5.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_5.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_6.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_6.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_6.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_7.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_7.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_7.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_8.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_8.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_8.Text = Liste_Habillage_Interm(3).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Liste_Habillage_Interm(3).TypeMat
                Me.TB_typemat_9.Text = Liste_Habillage_Interm(3).Nom
                Me.TB_ep_9.Text = Liste_Habillage_Interm(3).Epbase
                Me.TB_lambda_9.Text = Liste_Habillage_Interm(3).lambda
            End If
        End If

        ' Set even when no branch ran, exactly as in Button_12.
        Dispo = True

        ' Resets the category flags so this click's selection is used once. The row flags B1 to B9
        ' keep their values.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

    End Sub

End Class
