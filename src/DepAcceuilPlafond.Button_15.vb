' Handles a click on Button_15 by copying one material record into a single row of textboxes on
' the form. Four category flags (ParementSelec, DalleSelec, IsoSelec, RevetSelec) pick which
' intermediate list supplies the record, and the flags B1 to B9 pick which of nine rows receives
' it. Each row has four textboxes, one for each of TypeMat, Nom, Epbase and lambda. A category
' flag and a row flag must already be True when the click arrives, or nothing is copied.
' Afterwards the handler sets Dispo and clears all four category flags, so each category selection
' is used by one click only.
Option Explicit On

Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    'Variables Booléenes indiquant le type de matériaux sélectionnés par l'utilisateur

    'Variables bolléenes indiquant le choix matériaux

    'Declaration des listes Temporaires
    ''' <summary>
    ''' Button_15_Click reads these lists only at index 5, the sixth entry. Each list whose category
    ''' flag is True must be set and hold at least six items. A Nothing list raises
    ''' NullReferenceException, and a shorter one raises ArgumentOutOfRangeException.
    ''' </summary>

    '---------------------------------------------------------------------------------------------------------------------------------          
    'Programme de Base            -  Bouton retour et Bouton Suivant 
    '---------------------------------------------------------------------------------------------------------------------------------

    Private Sub Button_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_15.Click

        ' effacerButtons_10 runs first, before any textbox is written, and it is called on every
        ' click, even when no category or row flag is set.
        effacerButtons_10()
        ' BT_retour is hidden on every click whatever branch follows, and nothing in this handler
        ' makes it visible again.
        BT_retour.Visible = False

        ' The four category blocks are separate If statements rather than an ElseIf chain, so more
        ' than one can run. When two category flags are True, both write the same row chosen by B1
        ' to B9 and the block that runs last wins; for example, with ParementSelec and IsoSelec
        ' both True and B2 True, row 2 ends up holding the Iso record.
        If ParementSelec = True Then

            ' The row flags are tested as an ElseIf chain, so only the lowest-numbered True flag
            ' is written: with B3 and B7 both True, only row 3 changes. If none of B1 to B9 is
            ' True, this block reads no list and writes nothing, so the list cannot raise an index
            ' error here.
            If B1 = True Then
                ' Each branch copies the same four properties in the same order: TypeMat into
                ' TB_typecomp, Nom into TB_typemat, Epbase into TB_ep and lambda into TB_lambda.
                ' Adding a field means editing all 36 branches, nine rows in each of four category
                ' blocks.
                TB_typecomp_1.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(5).Nom
                TB_ep_1.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(5).lambda

            ElseIf B2 = True Then
                ' Rows 2 to 9 mirror row 1 exactly and differ only in the numeric suffix of the
                ' four target textboxes.
                TB_typecomp_2.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(5).Nom
                TB_ep_2.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(5).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(5).Nom
                TB_ep_3.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(5).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(5).Nom
                TB_ep_4.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(5).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(5).Nom
                TB_ep_5.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(5).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(5).Nom
                TB_ep_6.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(5).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(5).Nom
                TB_ep_7.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(5).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(5).Nom
                TB_ep_8.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(5).lambda

            ElseIf B9 = True Then
                ' B9 is consulted only when B1 to B8 are all False.
                TB_typecomp_9.Text = Liste_Parement_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(5).Nom
                TB_ep_9.Text = Liste_Parement_Interm(5).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(5).lambda
            End If

        End If
        ' The Dalle block runs after the Parement block, so when both flags are True the Dalle
        ' record replaces the Parement values in the chosen row.
        If DalleSelec = True Then

            ' The B flags are not changed between blocks, so this block picks the same row that
            ' the Parement block would.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(5).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(5).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(5).lambda
            End If

        End If
        ' The Iso block runs after Parement and Dalle, so its record wins over both when their
        ' flags are also True.
        If IsoSelec = True Then

            ' Same row precedence as the blocks above: the first True flag from B1 upward decides
            ' the row.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(5).Nom
                TB_ep_1.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(5).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(5).Nom
                TB_ep_2.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(5).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(5).Nom
                TB_ep_3.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(5).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(5).Nom
                TB_ep_4.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(5).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(5).Nom
                TB_ep_5.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(5).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(5).Nom
                TB_ep_6.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(5).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(5).Nom
                TB_ep_7.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(5).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(5).Nom
                TB_ep_8.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(5).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(5).Nom
                TB_ep_9.Text = Liste_Iso_Interm(5).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(5).lambda
            End If

        End If
        ' Revet is the last category block, so its record is what remains in the row whenever
        ' RevetSelec is True alongside any other category flag.
        If RevetSelec = True Then

            ' With RevetSelec True but no row flag set, this chain falls through and the list is
            ' never indexed.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(5).Nom
                TB_ep_1.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(5).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(5).Nom
                TB_ep_2.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(5).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(5).Nom
                TB_ep_3.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(5).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(5).Nom
                TB_ep_4.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(5).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(5).Nom
                TB_ep_5.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(5).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(5).Nom
                TB_ep_6.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(5).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(5).Nom
                TB_ep_7.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(5).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(5).Nom
                TB_ep_8.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(5).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(5).Nom
                TB_ep_9.Text = Liste_Revet_Interm(5).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(5).lambda
            End If

        End If

        ' These assignments run even when no category or row flag was True, so a click with
        ' nothing selected still sets Dispo and clears the category flags.
        Dispo = True
        ' Clearing all four category flags means a second click without a new category selection
        ' skips every block, writes nothing and indexes no list.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub

End Class
