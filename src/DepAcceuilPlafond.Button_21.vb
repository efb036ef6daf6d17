' Makes one button work in two steps. A click while Dispo is False calls affListeIso and marks
' only the Iso category as active. A click while Dispo is True copies TypeMat, Nom, Epbase and
' lambda from the entry at index 11 of each flagged Liste_*_Interm list into one numbered row of
' text boxes. Dispo, the four category flags and B1 to B9 are form-level state shared with other
' code. B1 to B9 are never set here, so other code must raise one before the second click, or
' nothing is copied.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches end with Dispo set to True. After a first-phase click, the next click on this
    ''' button always takes the fill branch. The first phase runs again only if other code puts
    ''' Dispo back to False.
    ''' </summary>
    Private Sub Button_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_21.Click

        ' First phase: nothing is written to the text boxes here. Only the display, BT_retour and
        ' the flags change. For example, starting with Dispo False, a click leaves IsoSelec True,
        ' the other three flags False and Dispo True.
        If Dispo = False Then
            Call affListeIso()
            BT_retour.Visible = True
            ' The other three flags must be cleared here because the fill branch tests each
            ' category in its own If block, not ElseIf. A leftover True flag would let two
            ' categories write into the same row.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = True
            RevetSelec = False

        Else

            ' Second phase: BT_retour is hidden again before any text box is written, undoing what
            ' the first phase showed. The selection flags are still intact at this point and drive
            ' the four blocks below.
            Call effacerButtons_10()
            BT_retour.Visible = False

            ' Inside a category, the flags B1 to B9 are tested in order with ElseIf, so only the
            ' first True one picks the row. For example, with B3 and B7 both True, only the boxes
            ' ending in _3 change. If none is True, the block writes nothing, and the category
            ' flags are still cleared further down.
            If ParementSelec = True Then
                If B1 = True Then
                    ' Every block reads the fixed index 11, so the copied entry does not vary with
                    ' the click or with any flag. Item(11) needs the list to hold an entry at that
                    ' index, otherwise the call fails.
                    TB_typecomp_1.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_1.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_1.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_2.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_2.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_3.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_3.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_4.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_4.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_5.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_5.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_6.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_6.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_7.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_7.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_8.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_8.Text = Liste_Parement_Interm.Item(11).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Parement_Interm.Item(11).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm.Item(11).Nom
                    TB_ep_9.Text = Liste_Parement_Interm.Item(11).Epbase
                    TB_lambda_9.Text = Liste_Parement_Interm.Item(11).lambda
                End If
            End If

            ' The Dalle block mirrors the Parement block field for field, reading
            ' Liste_Dalle_Interm instead. It is a separate If, so when ParementSelec and
            ' DalleSelec are both True, the same row is written twice and the Dalle values remain.
            If DalleSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm.Item(11).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Dalle_Interm.Item(11).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm.Item(11).Nom
                    TB_ep_9.Text = Liste_Dalle_Interm.Item(11).Epbase
                    TB_lambda_9.Text = Liste_Dalle_Interm.Item(11).lambda
                End If
            End If

            ' On the path set up by this button alone, this is the block that runs. The first
            ' click sets IsoSelec and the second lands here, copying the Liste_Iso_Interm entry
            ' into the chosen row.
            If IsoSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_1.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_2.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_3.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_4.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_5.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_6.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_7.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_8.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm.Item(11).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Iso_Interm.Item(11).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm.Item(11).Nom
                    TB_ep_9.Text = Liste_Iso_Interm.Item(11).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm.Item(11).lambda
                End If
            End If

            ' The Revet block is tested last, so whenever several category flags are True, its
            ' values are the ones left in the text boxes.
            If RevetSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_1.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_2.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_3.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_4.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_5.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_6.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_7.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_8.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm.Item(11).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Revet_Interm.Item(11).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm.Item(11).Nom
                    TB_ep_9.Text = Liste_Revet_Interm.Item(11).Epbase
                    TB_lambda_9.Text = Liste_Revet_Interm.Item(11).lambda
                End If
            End If

            ' Every block is guarded by its flag, so once all four are reset, a further click in
            ' the fill branch copies nothing until some category flag is set again.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False

        End If

        ' Dispo is set after the If, so it is True whichever branch ran. The first branch relies
        ' on this so that the next click fills, and the fill branch keeps the button in fill mode.
        Dispo = True

    End Sub
End Class
