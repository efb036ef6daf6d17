' Fills one of nine rows of text boxes on this form with the entry at index 24 of a chosen list,
' then resets the selection state. Two groups of form-level flags control the copy. ParementSelec,
' DalleSelec, IsoSelec and RevetSelec choose the source list. B1 through B9 choose the destination
' row. Each row is four boxes that receive the entry's TypeMat, Nom, Epbase and lambda in that
' order. After copying, the handler sets Dispo and clears all four category flags, so another
' click copies nothing until a category flag is set again.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Each category block is its own If, not an ElseIf, so several category flags set at once
    ''' would all run in the order Parement, Dalle, Iso, Revet, each writing the same row; for
    ''' example ParementSelec and RevetSelec both True with B2 True leaves row 2 showing the
    ''' Liste_Revet_Interm entry.
    ''' </summary>
    Private Sub Button_34_Click(sender As Object, e As EventArgs) Handles Button_34.Click

        ' Called unconditionally before any box is written, even when no category or row flag is
        ' set and nothing ends up being copied.
        effacerButtons_10()

        ' BT_retour is hidden on every click, whether or not a row actually gets filled.
        Me.BT_retour.Visible = False

        ' The Parement list is read only while its flag is True; the flag is cleared at the end of
        ' this handler, so a second click without a new selection copies nothing from this list.
        If ParementSelec = True Then

            ' B1 to B9 are tested in ElseIf order, so only the lowest-numbered True flag receives
            ' the entry: with B3 and B5 both True, row 3 is filled and row 5 keeps its old text;
            ' with none True, no box changes.
            If B1 = True Then

                ' The index 24 is fixed for this button and is read four times with no length
                ' check, so the list must already contain that index when the click arrives or the
                ' read fails.
                Me.TB_typecomp_1.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_1.Text = Me.Liste_Parement_Interm(24).Epbase
                ' Epbase and lambda are assigned to Text as they are, with no formatting, so the
                ' boxes show whatever text those values convert to.
                Me.TB_lambda_1.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B2 = True Then

                ' Row 2 uses the same four fields in the same order as row 1; only the numeric
                ' suffix of the boxes changes, and every later row follows the same pattern.
                Me.TB_typecomp_2.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_2.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Parement_Interm(24).lambda

            ElseIf B3 = True Then

                Me.TB_typecomp_3.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_3.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B4 = True Then

                Me.TB_typecomp_4.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_4.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B5 = True Then

                Me.TB_typecomp_5.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_5.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B6 = True Then

                Me.TB_typecomp_6.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_6.Text = Me.Liste_Parement_Interm(24).Epbase
                ' The lambda box is always written last in each row, after type, name and
                ' thickness, so a row is only partly updated if any of these reads fails partway.
                Me.TB_lambda_6.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B7 = True Then

                Me.TB_typecomp_7.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_7.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Parement_Interm(24).lambda


            ElseIf B8 = True Then

                Me.TB_typecomp_8.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_8.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Parement_Interm(24).lambda

            ElseIf B9 = True Then

                Me.TB_typecomp_9.Text = Me.Liste_Parement_Interm(24).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Parement_Interm(24).Nom
                Me.TB_ep_9.Text = Me.Liste_Parement_Interm(24).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Parement_Interm(24).lambda

            End If
        End If


        ' The Dalle block mirrors the Parement block but reads Liste_Dalle_Interm; because it is a
        ' separate If, it runs after the Parement block and overwrites that row if both flags are
        ' True.
        If DalleSelec = True Then

            ' The same first-True-wins rule picks the row here; B1 is checked before B2 and so on
            ' up to B9.
            If B1 = True Then

                Me.TB_typecomp_1.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_1.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B2 = True Then

                Me.TB_typecomp_2.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_2.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Dalle_Interm(24).lambda

            ElseIf B3 = True Then

                Me.TB_typecomp_3.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_3.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B4 = True Then

                Me.TB_typecomp_4.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_4.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B5 = True Then

                Me.TB_typecomp_5.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_5.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B6 = True Then

                Me.TB_typecomp_6.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_6.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B7 = True Then

                Me.TB_typecomp_7.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_7.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Dalle_Interm(24).lambda


            ElseIf B8 = True Then

                Me.TB_typecomp_8.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_8.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Dalle_Interm(24).lambda

            ElseIf B9 = True Then

                Me.TB_typecomp_9.Text = Me.Liste_Dalle_Interm(24).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Dalle_Interm(24).Nom
                Me.TB_ep_9.Text = Me.Liste_Dalle_Interm(24).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Dalle_Interm(24).lambda

            End If
        End If


        ' The Iso block reads Liste_Iso_Interm at the same fixed index 24 and follows the same row
        ' rules; only the Revet block can still overwrite what it writes.
        If IsoSelec = True Then

            ' With IsoSelec True but every B flag False, this block leaves all rows unchanged, yet
            ' the flags are still cleared below.
            If B1 = True Then

                Me.TB_typecomp_1.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_1.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Iso_Interm(24).lambda

            ElseIf B2 = True Then

                Me.TB_typecomp_2.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_2.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Iso_Interm(24).lambda

            ElseIf B3 = True Then

                Me.TB_typecomp_3.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_3.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Iso_Interm(24).lambda


            ElseIf B4 = True Then

                Me.TB_typecomp_4.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_4.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Iso_Interm(24).lambda


            ElseIf B5 = True Then

                Me.TB_typecomp_5.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_5.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Iso_Interm(24).lambda


            ElseIf B6 = True Then

                Me.TB_typecomp_6.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_6.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Iso_Interm(24).lambda


            ElseIf B7 = True Then

                Me.TB_typecomp_7.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_7.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Iso_Interm(24).lambda


            ElseIf B8 = True Then

                Me.TB_typecomp_8.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_8.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Iso_Interm(24).lambda

            ElseIf B9 = True Then

                Me.TB_typecomp_9.Text = Me.Liste_Iso_Interm(24).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Iso_Interm(24).Nom
                Me.TB_ep_9.Text = Me.Liste_Iso_Interm(24).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Iso_Interm(24).lambda

            End If
        End If


        ' The Revet block runs last, so its values are the ones left in the row whenever several
        ' category flags are True together.
        If RevetSelec = True Then

            ' Row selection again stops at the first True B flag, so lower-numbered rows take
            ' precedence over higher ones.
            If B1 = True Then

                Me.TB_typecomp_1.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_1.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Revet_Interm(24).lambda

            ElseIf B2 = True Then

                Me.TB_typecomp_2.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_2.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Revet_Interm(24).lambda

            ElseIf B3 = True Then

                Me.TB_typecomp_3.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_3.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Revet_Interm(24).lambda


            ElseIf B4 = True Then

                Me.TB_typecomp_4.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_4.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Revet_Interm(24).lambda


            ElseIf B5 = True Then

                Me.TB_typecomp_5.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_5.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Revet_Interm(24).lambda


            ElseIf B6 = True Then

                Me.TB_typecomp_6.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_6.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Revet_Interm(24).lambda


            ElseIf B7 = True Then

                Me.TB_typecomp_7.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_7.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Revet_Interm(24).lambda


            ElseIf B8 = True Then

                Me.TB_typecomp_8.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_8.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Revet_Interm(24).lambda

            ElseIf B9 = True Then

                ' Row 9 is reached only when B1 through B8 are all False.
                Me.TB_typecomp_9.Text = Me.Liste_Revet_Interm(24).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Revet_Interm(24).Nom
                Me.TB_ep_9.Text = Me.Liste_Revet_Interm(24).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Revet_Interm(24).lambda

            End If
        End If

        ' Dispo is set to True on every click, including clicks where no category or row flag was
        ' set and nothing was copied.
        Me.Dispo = True

        ' All four category flags are cleared together after the copy, so a repeated click without
        ' a fresh category selection leaves every row unchanged.
        Me.ParementSelec = False

        Me.DalleSelec = False

        Me.IsoSelec = False

        ' B1 to B9 are not reset here, so the same row is still targeted on the next click once a
        ' category flag is set again.
        Me.RevetSelec = False

    End Sub

End Class
