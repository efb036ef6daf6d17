' Handles a click on Button_11 by copying the entry at index 1 of whichever intermediate material
' list is selected into the four text boxes of the row flagged by B1 to B9. It reads shared form
' state that other code sets: the four selection flags ParementSelec, DalleSelec, IsoSelec and
' RevetSelec, the row flags B1 to B9, and the four Liste_*_Interm collections. After any copy it
' sets Dispo and clears every selection flag. A second click therefore copies nothing until some
' other code sets a selection flag again.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Click handler for Button_11. The steps run in a fixed order: call effacerButtons_10, hide
    ''' BT_retour, copy, then update the flags. The copy has to come before the flags are cleared,
    ''' because those flags choose both the source list and the target row.
    ''' </summary>
    Private Sub Button_11_Click(sender As System.Object, e As System.EventArgs) Handles Button_11.Click
        ' Called first and unconditionally, even on a click where no flag is set and nothing is
        ' copied below.
        Call effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a copy happens.
        BT_retour.Visible = False
        ' Each of the four category blocks tests its own flag with a separate If, not ElseIf. If
        ' two selection flags were true at once, both blocks would write the same row. The later
        ' block, in the order Parement, Dalle, Iso, Revet, leaves its values in the boxes.
        If ParementSelec = True Then
            ' B1 to B9 are tested in order, and only the first true one is used. For example, with
            ' B3 and B5 both true, only row 3 is filled. If none is true the block writes nothing,
            ' yet Dispo and the selection flags are still updated at the end.
            If B1 = True Then
                ' Every branch reads the same fixed index 1, never a position derived from the
                ' row. If the collection has no element at index 1, an out-of-range error is
                ' raised here. The handler then stops before the selection flags are cleared.
                TB_typecomp_1.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(1).Nom
                ' Epbase goes straight into a Text property. If it is not already a string, Visual
                ' Basic's implicit conversion formats it using the current culture, and the same
                ' applies to Lambda on the next line.
                TB_ep_1.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(1).Nom
                TB_ep_2.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(1).Nom
                TB_ep_3.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(1).Nom
                TB_ep_4.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(1).Nom
                TB_ep_5.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(1).Nom
                TB_ep_6.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(1).Nom
                TB_ep_7.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(1).Nom
                TB_ep_8.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(1).Lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(1).Nom
                TB_ep_9.Text = Liste_Parement_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(1).Lambda
            End If
        End If
        ' Dalle block: the row choice is the same as above, with Liste_Dalle_Interm as the source.
        ' It runs after the Parement block and overwrites that block's values when both flags are
        ' set for the same row.
        If DalleSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(1).Lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(1).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(1).Lambda
            End If
        End If
        ' Iso block, reading Liste_Iso_Interm. Its structure and row order are identical to the
        ' two blocks above.
        If IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(1).Nom
                TB_ep_1.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(1).Nom
                TB_ep_2.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(1).Nom
                TB_ep_3.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(1).Nom
                TB_ep_4.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(1).Nom
                TB_ep_5.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(1).Nom
                TB_ep_6.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(1).Nom
                TB_ep_7.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(1).Nom
                TB_ep_8.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(1).Lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(1).Nom
                TB_ep_9.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(1).Lambda
            End If
        End If
        ' Revet block, checked last. Its values win whenever its flag is set together with any
        ' other selection flag.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(1).Nom
                TB_ep_1.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(1).Nom
                TB_ep_2.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(1).Nom
                TB_ep_3.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(1).Nom
                TB_ep_4.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(1).Nom
                TB_ep_5.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(1).Nom
                TB_ep_6.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(1).Nom
                TB_ep_7.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(1).Nom
                TB_ep_8.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(1).Lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(1).Nom
                TB_ep_9.Text = Liste_Revet_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(1).Lambda
            End If
        End If
        ' Dispo is set to True on every click that reaches this point, including clicks where
        ' nothing was copied.
        Dispo = True
        ' Clearing all four selection flags ends the pending selection. This handler itself never
        ' changes the row flags B1 to B9, so which row is targeted is left to other code.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False

    End Sub

End Class
