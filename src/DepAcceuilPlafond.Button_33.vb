' Handles Button_33 clicks by copying entry 23 of one of four material lists into one of nine rows
' of four text boxes on the form. Form-level flags make both choices: ParementSelec, DalleSelec,
' IsoSelec and RevetSelec pick the list, and B1 through B9 pick the row. After the copy, the
' handler sets Dispo and clears all four list flags, so each click uses up the list choice made
' before it. With no list flag set, a click only calls effacerButtons_10, hides BT_retour and
' resets the flags.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form









    ''' <summary>
    ''' Bound through Handles, so it runs on every Button_33 click; sender and e are not used, and
    ''' all input comes from form fields read below.
    ''' </summary>
    Private Sub Button_33_Click(sender As System.Object, e As System.EventArgs) Handles Button_33.Click
        ' Called before any text box is written, so whatever it changes happens first and the copy
        ' below lands afterwards.
        effacerButtons_10()
        ' BT_retour is hidden on every click, even when no list flag is set and nothing is copied.
        BT_retour.Visible = False


        ' The four category blocks are separate If statements, not an ElseIf chain, so when
        ' several flags are true each block runs in turn and later ones overwrite the same row.
        ' Example: ParementSelec and IsoSelec both true with B3 true writes the Parement entry
        ' into row 3, then replaces it with the Iso entry; RevetSelec, tested last, wins over all
        ' the others.
        If ParementSelec Then
            ' Rows are tested from B1 to B9 and only the first true one is filled; if none is true
            ' the block writes nothing, yet the list flags are still cleared at the end, so that
            ' list choice is lost.
            If B1 Then
                ' Entry 23 is fixed in every block, so each list must have an element at that
                ' index whenever its flag is set; if the access throws, the handler stops before
                ' the reset below and the flags stay set. Every row uses the same mapping: TypeMat
                ' goes to TB_typecomp, Nom to TB_typemat, Epbase to TB_ep and lambda to TB_lambda.
                TB_typecomp_1.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(23).Nom
                TB_ep_1.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(23).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(23).Nom
                TB_ep_2.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(23).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(23).Nom
                TB_ep_3.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(23).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(23).Nom
                TB_ep_4.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(23).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(23).Nom
                TB_ep_5.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(23).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(23).Nom
                TB_ep_6.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(23).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(23).Nom
                TB_ep_7.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(23).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(23).Nom
                TB_ep_8.Text = Liste_Parement_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(23).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Parement_Interm(23).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(23).Nom
                TB_ep_9.Text = Liste_Parement_Interm(23).Epbase
                ' No Else follows, so a click with a list flag set but every row flag false leaves
                ' the thirty-six row text boxes written here as they were, apart from any effect
                ' of effacerButtons_10.
                TB_lambda_9.Text = Liste_Parement_Interm(23).lambda
            End If
        End If


        ' Same pattern as the block above but reads Liste_Dalle_Interm; it runs even if the
        ' Parement block already wrote the row, and then replaces those four values.
        If DalleSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(23).lambda
            End If
        End If


        ' Reads Liste_Iso_Interm with the same row selection; its values survive only if
        ' RevetSelec is false.
        If IsoSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(23).Nom
                TB_ep_1.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(23).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(23).Nom
                TB_ep_2.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(23).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(23).Nom
                TB_ep_3.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(23).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(23).Nom
                TB_ep_4.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(23).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(23).Nom
                TB_ep_5.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(23).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(23).Nom
                TB_ep_6.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(23).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(23).Nom
                TB_ep_7.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(23).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(23).Nom
                TB_ep_8.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(23).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(23).Nom
                TB_ep_9.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(23).lambda
            End If
        End If


        ' Last category tested, so when RevetSelec is true its entry is what remains in the chosen
        ' row, whatever the other flags hold.
        If RevetSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(23).Nom
                TB_ep_1.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(23).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(23).Nom
                TB_ep_2.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(23).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(23).Nom
                TB_ep_3.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(23).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(23).Nom
                TB_ep_4.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(23).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(23).Nom
                TB_ep_5.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(23).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(23).Nom
                TB_ep_6.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(23).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(23).Nom
                TB_ep_7.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(23).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(23).Nom
                TB_ep_8.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(23).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(23).Nom
                TB_ep_9.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(23).lambda
            End If
        End If

        ' Dispo is set to True on every click, whether or not any row was filled.
        Dispo = True
        ' Clearing all four list flags means the next click copies nothing until other code sets
        ' one again; the row flags B1 to B9 are not cleared here, so the row choice carries over
        ' to the next click.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False

    End Sub

End Class
