' Drives one button of the floor form in two steps, switched by the Dispo flag. When Dispo is
' False, a click shows the insulation list through affListeIso and marks insulation as the active
' category. When Dispo is True, it takes entry 11 of the intermediate list for the active category
' and writes it into the row of text boxes chosen by the B1 to B9 flags. After a fill, the
' category flags are cleared, and Dispo ends True on both paths. The category flags, row flags and
' lists are form state shared across the partial class, so the result depends on what other code
' has set before the click.
Imports System.Math
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The outcome depends only on form state read at click time (Dispo, the five category flags
    ''' and the row flags), not on sender or e.
    ''' </summary>
    Private Sub Button_21_Click(sender As Object, e As EventArgs) Handles Button_21.Click
        ' Dispo False means nothing is ready to be picked yet, so this click opens the insulation
        ' list instead of writing any row.
        If Dispo = False Then
            affListeIso()
            ' Of the four category flags set here, only IsoSelec ends True, so the next click's
            ' fill chain reaches the insulation branch. SolSelec is left as it was, but IsoSelec
            ' is tested before it in that chain, so insulation still takes precedence.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = True
            RevetSelec = False
        Else
            ' effacerButtons_10 runs and BT_retour is hidden before any text box is written, so
            ' both happen even when no category or row flag is set and nothing gets filled.
            effacerButtons_10()
            BT_retour.Visible = False
            ' Category flags are tested in a fixed order: chape, dalle, iso, revet, sol. Only the
            ' first True flag is used, so if several are set, the earlier category's list supplies
            ' the data.
            If ChapeSelec = True Then
                ' Row flags form an ElseIf chain too. Only the lowest-numbered True flag gets
                ' entry 11's TypeMat, Nom, Epbase and lambda, and every other row keeps its text.
                ' Example: with B3 and B5 both True, only the row 3 boxes change.
                If B1 = True Then
                    ' Index 11 is fixed in every branch, so this button always reads the same
                    ' position of whichever list is active. The list must hold at least twelve
                    ' entries, or the lookup fails before any box of the row is written.
                    TB_typecomp_1.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_1.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Chape_Interm(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_2.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Chape_Interm(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_3.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Chape_Interm(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_4.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Chape_Interm(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_5.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Chape_Interm(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_6.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Chape_Interm(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_7.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Chape_Interm(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Chape_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Chape_Interm(11).Nom
                    TB_ep_8.Text = Liste_Chape_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Chape_Interm(11).lambda
                End If

            ElseIf DalleSelec = True Then
                ' Same row mapping as the chape block, reading Liste_Dalle_Interm instead.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(11).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm(11).lambda
                End If
            ElseIf IsoSelec = True Then
                ' Same mapping from Liste_Iso_Interm; this is the branch the first-step click
                ' leads to. Example: with IsoSelec True and B3 True, entry 11's type, name,
                ' thickness and lambda go into TB_typecomp_3, TB_typemat_3, TB_ep_3 and
                ' TB_lambda_3.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(11).lambda
                End If
                
            ElseIf RevetSelec = True Then
                ' Same mapping from Liste_Revet_Interm.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_1.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm(11).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_2.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_3.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_4.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_5.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_6.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_7.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(11).Nom
                    TB_ep_8.Text = Liste_Revet_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm(11).lambda
                End If
            ElseIf SolSelec = True Then
                ' The sol list maps to rows 2 to 9 instead of 1 to 8, so B1 has no effect here.
                ' Only type, name and lambda are written, and the row's TB_ep box keeps whatever
                ' it already held.
                If B2 = True Then
                    TB_typecomp_2.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_2.Text = Liste_Sol_Interm(11).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_3.Text = Liste_Sol_Interm(11).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_4.Text = Liste_Sol_Interm(11).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_5.Text = Liste_Sol_Interm(11).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_6.Text = Liste_Sol_Interm(11).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_7.Text = Liste_Sol_Interm(11).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_8.Text = Liste_Sol_Interm(11).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Sol_Interm(11).TypeMat
                    TB_typemat_9.Text = Liste_Sol_Interm(11).Nom
                    TB_lambda_9.Text = Liste_Sol_Interm(11).lambda
                End If
            End If
            ' All five category flags are cleared after a fill, whether or not a row matched, so a
            ' later fill needs a category chosen again. The row flags B1 to B9 are not reset here
            ' and carry over to the next click.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = False
        End If
        ' This runs on both paths. After the list-opening click, the next click fills a row. After
        ' a fill, the button stays in fill mode until something sets Dispo back to False.
        Dispo = True
    End Sub
End Class
