' Copies the first entry of one of four intermediate material lists into one of nine rows of text
' boxes when Button_10 is clicked. Four category flags decide which list is read: ParementSelec,
' DalleSelec, IsoSelec and RevetSelec. The flags B1 to B9 decide which row receives that entry's
' TypeMat, Nom, Epbase and lambda values. The flags and lists are shared fields of the partial
' class, so they must be set, and the chosen list filled, before the click arrives. After copying,
' the handler sets Dispo and clears all four category flags, so each selection is used by a single
' click.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Runs on each click of Button_10 through the Handles clause. It reads nothing from sender or
    ''' e, so its result depends entirely on the field state left by earlier steps.
    ''' </summary>
    Private Sub Button_10_Click(sender As System.Object, e As System.EventArgs) Handles Button_10.Click
        ' effacerButtons_10 is called before any text box is written, so whatever it changes on
        ' the form is done before the copied values appear.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not any category flag is set and whether
        ' or not a row is written.
        BT_retour.Visible = False
        ' The four category blocks are separate If statements, not ElseIf, so more than one can
        ' run on one click. When several category flags are True, later blocks overwrite the same
        ' row, and the order Parement, Dalle, Iso, Revet decides which values remain.
        If ParementSelec = True Then
            ' Within a category, the ElseIf chain takes the first of B1 to B9 that is True and
            ' writes only that row. For example, with B2 and B5 both True, row 2 is filled and row
            ' 5 is left as it was. If none is True, no row is written for this category.
            If B1 = True Then
                ' Only the entry at index 0 is read, so Liste_Parement_Interm must hold at least
                ' one entry whenever ParementSelec is True; any further entries are ignored.
                TB_typecomp_1.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_1.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_2.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_3.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_4.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_5.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_6.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_7.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_8.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm.Item(0).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm.Item(0).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm.Item(0).Nom
                TB_ep_9.Text = Liste_Parement_Interm.Item(0).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm.Item(0).lambda
            End If

        End If
        ' Uses the same row selection as the Parement block but reads Liste_Dalle_Interm. Because
        ' it runs afterwards, it overwrites the same row. For example, with ParementSelec,
        ' DalleSelec and B4 all True, row 4 ends up showing the first entry of Liste_Dalle_Interm.
        If DalleSelec = True Then
            If B1 = True Then
                ' As with the other lists, only index 0 is read, so Liste_Dalle_Interm must not be
                ' empty when DalleSelec is True.
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(0).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm.Item(0).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm.Item(0).Nom
                TB_ep_9.Text = Liste_Dalle_Interm.Item(0).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm.Item(0).lambda
            End If
        End If
        ' The Iso block runs third and can in turn overwrite values written by the Parement and
        ' Dalle blocks into the same selected row.
        If IsoSelec = True Then
            If B1 = True Then
                ' Requires Liste_Iso_Interm to hold at least one entry whenever IsoSelec is True,
                ' since index 0 is read without a count check.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(0).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm.Item(0).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm.Item(0).Nom
                TB_ep_9.Text = Liste_Iso_Interm.Item(0).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm.Item(0).lambda
            End If
        End If
        ' The Revet block runs last, so when RevetSelec is True its values are the ones left in
        ' the chosen row, whatever the other category flags were.
        If RevetSelec = True Then
            If B1 = True Then
                ' Liste_Revet_Interm is read at index 0 only and must be non-empty when RevetSelec
                ' is True.
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(0).lambda
            ElseIf B9 = True Then
                ' B9 is the last test; when none of B1 to B9 is True, the handler reaches the
                ' reset below without writing any row.
                TB_typecomp_9.Text = Liste_Revet_Interm.Item(0).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm.Item(0).Nom
                TB_ep_9.Text = Liste_Revet_Interm.Item(0).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm.Item(0).lambda
            End If
        End If
        ' Dispo is set True on every click, even when no category flag was set and nothing was
        ' copied.
        Dispo = True
        ' Clearing the category flags means a second click without a new selection skips all four
        ' blocks and writes nothing.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False

    End Sub

End Class
