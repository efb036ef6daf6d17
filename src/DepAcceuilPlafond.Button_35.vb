' Handles a click on Button_35 by copying one stored material entry into a row of text boxes on
' the form. The entry is always the one at index 25 of a list picked by the flags ParementSelec,
' DalleSelec, IsoSelec and RevetSelec. The row, suffix 1 to 9, is the first of B1 to B9 that is
' True. Each row receives four values from that entry: TypeMat, Nom, Epbase and lambda. After
' copying, the handler sets Dispo and clears all four selection flags. Other code must therefore
' set a selection flag again before each click for anything to be written.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four list tests are independent If blocks, not an ElseIf chain. When several selection
    ''' flags are True, each matching list is copied into the same row in turn, and the last write
    ''' wins: Revet over Iso over Dalle over Parement. For example, with DalleSelec, IsoSelec and B3
    ''' all True, row 3 first gets the Dalle entry, and the Iso entry then overwrites it.
    ''' </summary>
    Private Sub Button_35_Click(sender As System.Object, e As System.EventArgs) Handles Button_35.Click
        ' Runs before any text box is written, so whatever effacerButtons_10 changes on the form
        ' is already in place when the row is filled.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a row ends up filled.
        BT_retour.Visible = False

        ' Inside each block the row tests form an ElseIf chain, so only the lowest-numbered B flag
        ' that is True is used. If B1 and B4 are both True, only row 1 is written. If none of B1
        ' to B9 is True, the block writes nothing even though its selection flag was set.
        If ParementSelec = True Then
            If B1 = True Then
                ' Index 25 is fixed, so Liste_Parement_Interm must already hold an entry at that
                ' index whenever this flag is set. Otherwise the Item access throws before the row
                ' is changed.
                TB_typecomp_1.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm.Item(25).Nom
                ' Epbase and lambda are assigned straight to Text. If they are numeric, Visual
                ' Basic's implicit conversion to String formats them using the current culture, so
                ' a decimal separator can differ between machines.
                TB_ep_1.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B2 = True Then
                ' Rows 2 to 9 repeat the same four assignments with only the box suffix changed.
                ' Any change to which fields are copied must be made in all nine branches of all
                ' four blocks to keep the rows consistent.
                TB_typecomp_2.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm.Item(25).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm.Item(25).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm.Item(25).Nom
                TB_ep_9.Text = Liste_Parement_Interm.Item(25).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm.Item(25).lambda
            End If


        End If
        ' DalleSelec is tested even when ParementSelec was True, so this block can overwrite the
        ' row just filled from the Parement list.
        If DalleSelec = True Then
            If B1 = True Then
                ' Uses the same fixed index 25, here into Liste_Dalle_Interm, with the same
                ' requirement that an entry exists there.
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_9.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm.Item(25).lambda
            End If
        End If

        ' Follows the same pattern for Liste_Iso_Interm. The row choice reads the same B flags,
        ' which nothing in this handler changes, so every block that runs on one click targets the
        ' same row.
        If IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_9.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm.Item(25).lambda
            End If
        End If
        ' This is the last block, so when several selection flags are True, the Liste_Revet_Interm
        ' entry is what remains in the row.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_9.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm.Item(25).lambda
            End If
        End If
        ' Dispo is set to True on every click, including when no selection flag was set and
        ' nothing was copied.
        Dispo = True
        ' Clearing the four selection flags here means a second click without a new selection only
        ' calls effacerButtons_10, hides BT_retour and sets Dispo, leaving every row untouched. B1
        ' to B9 are not reset, so the next selection fills the same row unless other code changes
        ' those flags first.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub

End Class
