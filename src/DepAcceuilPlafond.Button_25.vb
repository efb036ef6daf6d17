' Handles a click on Button_25 by copying the entry at position 15 of an intermediate list into
' one of nine rows of text boxes. Four category flags (ParementSelec, DalleSelec, IsoSelec and
' RevetSelec) choose which list is read. The flags B1 to B9 choose which row receives the TypeMat,
' Nom, Epbase and lambda values. All these flags are form state that must be set before the click.
' The handler consumes the category flags by clearing them and sets Dispo, but it leaves the row
' flags as they were.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form





    ''' <summary>
    ''' The result depends only on shared form fields; sender and e are not used. If no category
    ''' flag is True, no text box changes and only the hiding, Dispo and reset steps run.
    ''' </summary>
    Private Sub Button_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_25.Click
        ' Runs before any row is filled and before the flags are reset, so it still sees the
        ' selection flags as they were at the moment of the click.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a row gets filled.
        BT_retour.Visible = False
        ' Within each category block, the ElseIf chain picks the lowest-numbered row flag that is
        ' True. If B2 and B5 are both set, only row 2 is written. If none of B1 to B9 is True, the
        ' block writes nothing.
        If ParementSelec = True Then
            If B1 = True Then
                ' Each row gets the four fields of the same entry, 15, from the chosen list. This
                ' index is the same in all four categories and all nine rows.
                TB_typecomp_1.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(15).Nom
                TB_ep_1.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(15).lambda
            ElseIf B2 = True Then
                ' Each ElseIf repeats the same four assignments with only the row suffix changed.
                ' Changing the copied fields means editing all 36 copies (four categories times
                ' nine rows) to keep them consistent.
                TB_typecomp_2.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(15).Nom
                TB_ep_2.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(15).Nom
                TB_ep_3.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(15).Nom
                TB_ep_4.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(15).Nom
                TB_ep_5.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(15).Nom
                TB_ep_6.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(15).Nom
                TB_ep_7.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(15).Nom
                TB_ep_8.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(15).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(15).Nom
                TB_ep_9.Text = Liste_Parement_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(15).lambda
            End If
        End If
        ' The four category checks are separate If blocks, not one ElseIf chain. If more than one
        ' category flag is True, they all write to the same row, and the later block overwrites
        ' the earlier one. For example, with ParementSelec and IsoSelec both True and B3 set, row
        ' 3 ends up showing the Liste_Iso_Interm entry.
        If DalleSelec = True Then
            If B1 = True Then
                ' Uses the same row mapping as the Parement block but reads Liste_Dalle_Interm, so
                ' row n again fills TB_typecomp_n, TB_typemat_n, TB_ep_n and TB_lambda_n.
                TB_typecomp_1.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(15).lambda
            End If
        End If
        ' The Iso block runs after the Dalle block, so it replaces a Dalle fill of the same row
        ' when both flags are set.
        If IsoSelec = True Then
            If B1 = True Then
                ' Rows map one to one onto the numbered text boxes, so B9 targets TB_typecomp_9
                ' through TB_lambda_9. A tenth row would need a new ElseIf branch in each of the
                ' four category blocks.
                TB_typecomp_1.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(15).Nom
                TB_ep_1.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(15).Nom
                TB_ep_2.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(15).Nom
                TB_ep_3.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(15).Nom
                TB_ep_4.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(15).Nom
                TB_ep_5.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(15).Nom
                TB_ep_6.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(15).Nom
                TB_ep_7.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(15).Nom
                TB_ep_8.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(15).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(15).Nom
                TB_ep_9.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(15).lambda
            End If
        End If
        ' The Revet block is checked last. When its flag is set together with any other category
        ' flag, its entry is the one that stays in the row.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(15).Nom
                TB_ep_1.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(15).Nom
                TB_ep_2.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(15).Nom
                TB_ep_3.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(15).Nom
                TB_ep_4.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(15).Nom
                TB_ep_5.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(15).Nom
                TB_ep_6.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(15).Nom
                TB_ep_7.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(15).Nom
                TB_ep_8.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(15).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(15).Nom
                TB_ep_9.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(15).lambda
            End If
        End If

        ' Dispo is set to True on every click, even when nothing was filled because no category or
        ' row flag was True.
        Dispo = True

        ' Clearing all four category flags means a second click on Button_25 without a new
        ' category selection leaves the text boxes unchanged. B1 to B9 are not cleared here, so
        ' the target row stays selected for the next fill.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub
End Class
