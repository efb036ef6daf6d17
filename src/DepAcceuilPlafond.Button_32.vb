Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies entry 22 of the chosen category's list into the selected layer row. Every category
    ''' uses that same index, so all four lists must have an entry at 22.
    ''' </summary>
    Private Sub Button_32_Click(sender As System.Object, e As System.EventArgs) Handles Button_32.Click
        ' This runs first on every click, even when no category or row is selected and nothing
        ' gets written.
        effacerButtons_10()
        ' The return button is hidden on every click, whatever happens to the layer rows after
        ' this.
        BT_retour.Visible = False
        ' With no category flag set, none of the four blocks runs and no box changes. The flags
        ' are still cleared at the end.
        If ParementSelec = True Then
            ' The ElseIf chain checks rows in order from 1 to 9 and writes only the first row
            ' whose flag is True. If B2 and B5 are both True, only row 2 gets the material. If
            ' every B flag is False, nothing is written.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Parement_Interm(22).TypeMat
                ' Each write fills the row's four boxes from one list entry. TypeMat goes into the
                ' TB_typecomp box and Nom into the TB_typemat box, and this same pairing is used
                ' for all nine rows of all four categories, so changing it means editing
                ' thirty-six places.
                TB_typemat_1.Text = Liste_Parement_Interm(22).Nom
                ' Thickness and conductivity go into the boxes as text. The layer values come from
                ' what the boxes hold, not from the list entry.
                TB_ep_1.Text = Liste_Parement_Interm(22).Epbase
                ' Worked case: ParementSelec is True and only B1 is True, so these four lines run
                ' and nothing else in this block does. Rows 2 to 9 keep whatever text they already
                ' had.
                TB_lambda_1.Text = Liste_Parement_Interm(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm(22).TypeMat
                ' Entry 22 is looked up again on every line instead of being kept in a local.
                ' Changing the index means editing each of these lines, and missing one would give
                ' a row fields from two different entries.
                TB_typemat_2.Text = Liste_Parement_Interm(22).Nom
                TB_ep_2.Text = Liste_Parement_Interm(22).Epbase
                ' Values from the list go into the boxes as they are, with no check of range or
                ' units, so a zero thickness in entry 22 appears in the row unchanged.
                TB_lambda_2.Text = Liste_Parement_Interm(22).lambda
            ElseIf B3 = True Then
                ' Row 3 is the first match when B1 and B2 are False and B3 is True. B4 to B9 are
                ' not looked at then, even if they are set.
                TB_typecomp_3.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(22).Nom
                TB_ep_3.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(22).Nom
                TB_ep_4.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(22).Nom
                TB_ep_5.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(22).Nom
                TB_ep_6.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(22).Nom
                TB_ep_7.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(22).Nom
                TB_ep_8.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(22).lambda
            ElseIf B9 = True Then
                ' Row 9 is the last test. With all of B1 to B9 False, ParementSelec can be True
                ' and still nothing is written here. The flag is cleared at the end anyway, so the
                ' click is used up and the category has to be chosen again.
                TB_typecomp_9.Text = Liste_Parement_Interm(22).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(22).Nom
                TB_ep_9.Text = Liste_Parement_Interm(22).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(22).lambda
            End If
        End If
        '------------DALLES
        If DalleSelec = True Then
            ' The four category blocks are separate If statements, not an ElseIf chain, so more
            ' than one can run in the same click. Each block picks its row from the same B flags,
            ' so all of them target the same row.
            If B1 = True Then
                ' Worked case: DalleSelec and IsoSelec are both True and B1 is True. Row 1 gets
                ' the Dalle entry on these lines, then the Iso block below overwrites all four of
                ' its boxes, so the row shows the Iso material.
                TB_typecomp_1.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B2 = True Then
                ' If reading entry 22 of the Dalle list throws, control leaves the method in this
                ' block. Any row text already written by the Parement block stays, Dispo is not
                ' set, and all four category flags stay True for the next click.
                TB_typecomp_2.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(22).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(22).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(22).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(22).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(22).lambda
            End If
        End If
        '-------------ISO
        If IsoSelec = True Then
            ' Nothing marks a row as filled. A row that already holds a material, from an earlier
            ' click or from a block above, is simply overwritten by the next entry chosen for it.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(22).Nom
                TB_ep_1.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(22).Nom
                TB_ep_2.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(22).Nom
                TB_ep_3.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(22).Nom
                TB_ep_4.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(22).Nom
                TB_ep_5.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(22).Nom
                TB_ep_6.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(22).Nom
                TB_ep_7.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(22).Nom
                TB_ep_8.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(22).lambda
            ElseIf B9 = True Then
                ' The four blocks differ only in which list they read. Rows, fields and index are
                ' identical, so a change to one block's mapping has to be repeated in the other
                ' three.
                TB_typecomp_9.Text = Liste_Iso_Interm(22).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(22).Nom
                TB_ep_9.Text = Liste_Iso_Interm(22).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(22).lambda
            End If
        End If
        '----------------Revet
        If RevetSelec = True Then
            ' Revet is the last block. When it is selected together with any other category, its
            ' entry is the one left in the row.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(22).Nom
                TB_ep_1.Text = Liste_Revet_Interm(22).Epbase
                ' The thickness and conductivity boxes are overwritten too, so values typed into
                ' them for this row are replaced by the list's figures.
                TB_lambda_1.Text = Liste_Revet_Interm(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(22).Nom
                TB_ep_2.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(22).Nom
                TB_ep_3.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(22).Nom
                TB_ep_4.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(22).Nom
                TB_ep_5.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(22).TypeMat
                ' Row 6 follows the same rule as in the other blocks: it is written only when B1
                ' to B5 are all False and B6 is True.
                TB_typemat_6.Text = Liste_Revet_Interm(22).Nom
                TB_ep_6.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(22).Nom
                TB_ep_7.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(22).Nom
                TB_ep_8.Text = Liste_Revet_Interm(22).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(22).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(22).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(22).Nom
                TB_ep_9.Text = Liste_Revet_Interm(22).Epbase
                ' Every chain ends at row 9 and has no branch beyond it, so a material can only be
                ' placed in one of the nine rows of boxes.
                TB_lambda_9.Text = Liste_Revet_Interm(22).lambda
            End If
        End If
        ' From here on, this runs whether or not anything was copied above.
        Dispo = True
        ' Only the category flags are cleared, and B1 to B9 are kept. The same row stays the
        ' target, but clicking a material button again writes nothing until a category is chosen
        ' again.
        ParementSelec = False
        ' Clearing all four flags together drops every category selected at once, not just the one
        ' that wrote the row last.
        DalleSelec = False
        IsoSelec = False
        ' After this line the form holds Dispo True, all category flags False and the B flags
        ' unchanged. This is the state the next click of this button starts from.
        RevetSelec = False
    End Sub

End Class
