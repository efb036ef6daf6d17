' Handles one catalogue button on a form that fills one of nine material rows. A click takes the
' entry at index 19 from each selected intermediate list (parement, dalle, iso, revet) and copies
' its TypeMat, Nom, Epbase and lambda into the active row's four text boxes. The target row is
' chosen by the flags B1 to B9. Control runs through effacerButtons_10, then four independent
' category blocks, and ends by setting Dispo and clearing the four category flags. A category flag
' and a row flag must both be set before the click, or nothing is written.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does the same work for every row and category, differing only in which list and which set of
    ''' text boxes is used. Each list it reads must hold at least twenty entries, because index 19
    ''' is read without a bounds check.
    ''' </summary>
    Private Sub Button_29_Click(sender As Object, e As EventArgs) Handles Button_29.Click
        ' Runs first, so whatever it changes on the form happens before any text box is filled
        ' below.
        effacerButtons_10()
        ' Hides BT_retour on every click, even when no selection flag is set and no field gets
        ' written.
        BT_retour.Visible = False

        ' The four category tests are separate If statements, not an ElseIf chain. If several
        ' category flags are true, every matching block writes to the same row, and the last one
        ' wins. For example, with ParementSelec, IsoSelec and B3 all true, row 3 first gets the
        ' parement entry and then is overwritten by the iso entry.
        If ParementSelec = True Then

            ' The ElseIf chain fills only the lowest-numbered row whose flag is true. With B2 and
            ' B5 both true, only row 2 changes and row 5 keeps its old text. With no B flag true,
            ' this block writes nothing.
            If B1 = True Then

                ' Index 19 is zero-based, so this is the twentieth element of the parement list.
                ' It is read again for each of the four fields rather than stored once.
                TB_typecomp_1.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm.Item(19).Nom
                ' Epbase and lambda are assigned straight to Text. If they are not strings, this
                ' depends on Visual Basic's implicit conversion to text, so the displayed format
                ' follows the current culture.
                TB_ep_1.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B2 = True Then

                ' Row 2 uses the same four fields in the same order as row 1. Only the text-box
                ' suffix changes, and the same holds for every row through 9.
                TB_typecomp_2.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_2.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_3.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_4.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_5.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_6.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_7.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_8.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm.Item(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_Parement_Interm.Item(19).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm.Item(19).Nom
                TB_ep_9.Text = Liste_Parement_Interm.Item(19).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm.Item(19).lambda

            End If

        End If

        ' Dalle block, with the same row rule as the parement block. It is not skipped when
        ' ParementSelec was also true, so it can overwrite what that block just wrote.
        If DalleSelec = True Then

            ' As above, the first true flag from B1 to B9 picks the single row to fill.
            If B1 = True Then

                ' Reads index 19 of the dalle list, so that list also needs at least twenty
                ' entries when DalleSelec is true.
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_Dalle_Interm.Item(19).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm.Item(19).Nom
                TB_ep_9.Text = Liste_Dalle_Interm.Item(19).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm.Item(19).lambda

            End If

        End If

        ' Iso block, same structure. Because it runs after the parement and dalle blocks, an iso
        ' selection overrides them for the chosen row when more than one category flag is set.
        If IsoSelec = True Then

            ' Row selection again takes the lowest-numbered true flag among B1 to B9.
            If B1 = True Then

                ' Reads index 19 of the iso list; the same twenty-entry requirement applies.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_Iso_Interm.Item(19).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm.Item(19).Nom
                TB_ep_9.Text = Liste_Iso_Interm.Item(19).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm.Item(19).lambda

            End If

        End If

        ' Revet block, the last of the four. When several category flags are true, its values are
        ' the ones left in the row.
        If RevetSelec = True Then

            ' Same row rule. If no B flag is true, the revet entry is read nowhere and nothing
            ' changes.
            If B1 = True Then

                ' Reads index 19 of the revet list, with the same bounds requirement as the
                ' others.
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_Revet_Interm.Item(19).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm.Item(19).Nom
                TB_ep_9.Text = Liste_Revet_Interm.Item(19).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm.Item(19).lambda

            End If

        End If

        ' Set on every click that reaches this point, whether or not any row was written. Code
        ' elsewhere that reads Dispo cannot assume a row now holds new data.
        Dispo = True

        ' All four category flags are cleared after the copy, so the next catalogue click writes
        ' nothing until a category is chosen again. The B1 to B9 flags are not touched here, so
        ' the chosen row stays active for the next selection.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False

    End Sub

End Class
