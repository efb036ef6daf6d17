' Handles clicks on Button_22 in two stages, switched by the shared Dispo flag. While Dispo is
' False, a click calls affListeRevet, shows BT_retour and leaves RevetSelec as the only selection
' flag set. While Dispo is True, a click calls effacerButtons_10, hides BT_retour and copies the
' TypeMat, Nom, Epbase and lambda of entry 12 into one numbered row of text boxes. The entry comes
' from the intermediate list whose selection flag is set. All four selection flags are then
' cleared, and Dispo ends True after either branch.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only through form-level state that other code also reads or sets: Dispo, the four
    ''' *Selec flags, B1 to B9, the four Liste_*_Interm lists and the text boxes; sender and e are
    ''' not used.
    ''' </summary>
    Private Sub Button_22_Click(sender As Object, e As EventArgs) Handles Button_22.Click
        ' The False branch only prepares the selection state and copies nothing. Dispo is set True
        ' after both branches, so the next click on this button takes the Else branch.
        If Dispo = False Then
            affListeRevet()
            ' BT_retour is made visible here and hidden again in the Else branch, so it is visible
            ' only between the two stages.
            BT_retour.Visible = True
            ' The other three flags are cleared before RevetSelec is set. As a result, unless
            ' other code changes the flags between clicks, only the Liste_Revet_Interm block runs
            ' on the next click.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = True
        Else
            ' This branch runs whenever Dispo is already True, whether the first stage of this
            ' handler set it or other code did.
            effacerButtons_10()
            BT_retour.Visible = False
            ' The four category blocks are separate If statements, not ElseIf, so when several
            ' flags are True they all run in the order Parement, Dalle, Iso, Revet. Each later
            ' block overwrites the same row. For example, with ParementSelec and IsoSelec both
            ' True and B2 True, row 2 ends up showing Liste_Iso_Interm(12).
            If ParementSelec = True Then
                ' Only the first of B1 to B9 that is True picks the row. With B1 and B4 both True,
                ' only row 1 is filled, and if none is True no text box changes.
                If B1 Then
                    ' The index is fixed at 12, the thirteenth element counting from zero, so each
                    ' list read here must hold at least 13 entries or the access throws. The same
                    ' index serves every row and every category.
                    TB_typecomp_1.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm(12).Nom
                    ' Every block maps the fields in the same order: TypeMat to typecomp, Nom to
                    ' typemat, Epbase to ep and lambda to lambda. Adding a row or a field means
                    ' adding matching lines to all four category blocks.
                    TB_ep_1.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Parement_Interm(12).lambda
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_2.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Parement_Interm(12).lambda
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_3.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Parement_Interm(12).lambda
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_4.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Parement_Interm(12).lambda
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_5.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Parement_Interm(12).lambda
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_6.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Parement_Interm(12).lambda
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_7.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Parement_Interm(12).lambda
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_8.Text = Liste_Parement_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Parement_Interm(12).lambda
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Parement_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm(12).Nom
                    TB_ep_9.Text = Liste_Parement_Interm(12).Epbase
                    ' Row 9 is the last row handled; if B1 to B9 are all False, this block leaves
                    ' every text box unchanged.
                    TB_lambda_9.Text = Liste_Parement_Interm(12).lambda
                End If
            End If
            ' The Dalle block uses the same row choice, reading from Liste_Dalle_Interm. It runs
            ' after the Parement block and overwrites that block's values for the chosen row when
            ' both flags are True.
            If DalleSelec Then
                If B1 Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_9.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_Dalle_Interm(12).lambda
                End If
            End If
            ' The Iso block reads from Liste_Iso_Interm with the same row choice. It overwrites
            ' any Parement or Dalle values just written to the same row.
            If IsoSelec Then
                If B1 Then
                    TB_typecomp_1.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(12).lambda
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(12).lambda
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(12).lambda
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(12).lambda
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(12).lambda
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(12).lambda
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(12).lambda
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(12).lambda
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(12).lambda
                End If
            End If
            ' The Revet block runs last, so its values win whenever RevetSelec is True alongside
            ' any other flag. After this handler's own first stage, RevetSelec is the only flag
            ' set, so a plain click-then-click sequence fills the row from Liste_Revet_Interm.
            If RevetSelec Then
                If B1 Then
                    TB_typecomp_1.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_1.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm(12).lambda
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_2.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm(12).lambda
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_3.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm(12).lambda
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_4.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm(12).lambda
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_5.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm(12).lambda
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_6.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm(12).lambda
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_7.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm(12).lambda
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_8.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm(12).lambda
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_9.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_Revet_Interm(12).lambda
                End If
            End If
            ' Clearing all four flags makes the copy happen once. A further click while Dispo
            ' stays True still calls effacerButtons_10 and hides BT_retour, but writes nothing
            ' until some code sets a flag again.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
        End If
        ' Dispo is set True after both branches, so this handler never returns itself to the first
        ' stage. Only code elsewhere that sets Dispo back to False makes a click take the first
        ' branch again.
        Dispo = True

    End Sub
End Class
