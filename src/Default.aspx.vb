' Handles Button_20 on a Windows Forms screen as a two-click exchange, switched by the flag Dispo.
' On a click while Dispo is False, it calls affListeDalle, shows BT_retour and marks DalleSelec as
' the chosen category. On a later click, it calls effacerButtons_10 and hides BT_retour. It then
' copies the TypeMat, Nom, Epbase and lambda of entry 10 from the list of whichever category flag
' is set into the four text boxes of the row whose flag among B1 to B9 is set. Dispo, the four
' category flags and the nine row flags are state held outside the method, so the result depends
' on what they hold when the click arrives.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler shows BT_retour when it opens the Dalle choice and hides it again after the
    ''' copy step, so its visibility follows which branch ran last here.
    ''' </summary>
    Friend WithEvents BT_retour As System.Windows.Forms.Button


    ''' <summary>
    ''' Every click ends with Dispo set to True. When Dispo starts False, the first click opens the
    ''' choice and the next click takes the copy branch. While Dispo stays True, each further click
    ''' goes straight to the copy branch.
    ''' </summary>
    Private Sub Button_20_Click(sender As System.Object, e As System.EventArgs) Handles Button_20.Click

        ' The False branch only prepares the choice and writes into none of the row text boxes.
        If Dispo = False Then
            affListeDalle()

            BT_retour.Visible = True

            ' DalleSelec is left as the only True category flag, so the later copy branch reads
            ' from Liste_Dalle_Interm. Clearing the other three keeps a category chosen earlier
            ' from also writing into the row on the next click.
            ParementSelec = False
            DalleSelec = True
            IsoSelec = False
            RevetSelec = False

        Else

            ' This runs on every copy click, even when no category flag or no row flag is set and
            ' nothing ends up copied.
            effacerButtons_10()

            BT_retour.Visible = False

            ' The four category blocks are separate If statements rather than an ElseIf chain. If
            ' more than one category flag were True, each matching block would write in turn into
            ' the same row.
            If ParementSelec = True Then
                ' Within a category block, the B1 to B9 tests form an ElseIf chain, so only the
                ' lowest-numbered True flag gets its row filled. For example, with B3 and B7 both
                ' True, only the boxes ending in _3 change. With none True, the block writes
                ' nothing.
                If B1 = True Then
                    ' Every row is filled from the same four fields of entry 10: TypeMat goes to
                    ' TB_typecomp, Nom to TB_typemat, Epbase to TB_ep and lambda to TB_lambda.
                    ' Index 10 must lie within whichever list is read, or the access fails.
                    TB_typecomp_1.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_1.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Parement_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_2.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Parement_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_3.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Parement_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_4.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Parement_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_5.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Parement_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_6.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Parement_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_7.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Parement_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_8.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Parement_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Parement_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm(10).Nom
                    TB_ep_9.Text = Liste_Parement_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Parement_Interm(10).lambda
                End If

            End If

            ' After a first click has set DalleSelec, the second click reaches this block. With B2
            ' True, it copies Liste_Dalle_Interm(10) into TB_typecomp_2, TB_typemat_2, TB_ep_2 and
            ' TB_lambda_2 and leaves the other eight rows untouched.
            If DalleSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Dalle_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm(10).Nom
                    TB_ep_9.Text = Liste_Dalle_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Dalle_Interm(10).lambda
                End If
            End If

            ' This handler never sets IsoSelec to True, so this block only does anything when
            ' other code has set IsoSelec before the copy click.
            If IsoSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(10).lambda
                End If
            End If

            ' RevetSelec is also never set True in this handler. Because this block comes last,
            ' its values would replace any written by an earlier block if several category flags
            ' were True together.
            If RevetSelec = True Then
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_1.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_2.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_3.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_4.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_5.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_6.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_7.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_8.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Revet_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm(10).Nom
                    TB_ep_9.Text = Liste_Revet_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Revet_Interm(10).lambda
                End If
            End If

            ' All four category flags are cleared after the copy, so a repeated click with Dispo
            ' still True writes nothing until a category is chosen again. The B1 to B9 row flags
            ' are not cleared here, so the same row stays targeted.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False

        End If

        ' Placed after both branches, so the first-step branch hands over to the copy branch on
        ' the next click, and the copy branch leaves Dispo True.
        Dispo = True

    End Sub

End Class
