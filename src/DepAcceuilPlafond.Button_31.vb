' Handles a click on Button_31 by copying one fixed entry, the element at index 21, from one of
' four intermediate lists into one row of text boxes. Each list entry supplies four values,
' TypeMat, Nom, Epbase and lambda, which go to the row's TB_typecomp, TB_typemat, TB_ep and
' TB_lambda boxes. The source list is chosen by the flags ParementSelec, DalleSelec, IsoSelec and
' RevetSelec. The target row, 1 to 9, is chosen by the flags B1 to B9. These flags must already be
' set by other handlers of the partial class before this click. Afterwards the handler sets Dispo
' to True and clears all four selection flags, so that state is consumed by a single click.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


#Region "Boutons"

#Region "Retour"

    ''' <summary>
    ''' The handler has no return value and reads nothing from sender or e. Its result depends only
    ''' on shared form state. If none of B1 to B9 is True, or none of the four selection flags is
    ''' True, no text box changes. Dispo and the selection flags are still reset at the end in that
    ''' case.
    ''' </summary>
    Private Sub Button_31_Click(sender As Object, e As EventArgs) Handles Button_31.Click
        ' effacerButtons_10 runs and BT_retour is hidden before any text box is written. Any
        ' clearing that effacerButtons_10 does therefore happens first, and the copied values
        ' written below are not wiped by it.
        effacerButtons_10()
        BT_retour.Visible = False


        ' Each of the four source blocks is a separate If, not part of an ElseIf chain. If several
        ' selection flags are True at once, every matching block runs in order and the last one
        ' wins. Example: ParementSelec and IsoSelec both True with B3 True means row 3 first
        ' receives the Parement entry. The Iso entry then overwrites it, so row 3 shows the Iso
        ' values.
        If ParementSelec = True Then
            ' Inside each block the rows form an ElseIf chain, so only the first True flag from B1
            ' upward is used. Example: B2 and B5 both True fills row 2 only, and row 5 stays
            ' unchanged.
            If B1 = True Then
                ' Index 21 is hard-coded in every branch of all four blocks, so the chosen list
                ' must hold an element at that index when its flag is set. Each branch reads that
                ' element four times, so all four properties come from the same entry. Epbase and
                ' lambda are assigned straight to Text, so their values must convert to String
                ' under the project's conversion settings.
                TB_typecomp_1.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_1.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_2.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_3.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_4.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_5.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_6.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_7.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_8.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm.Item(21).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm.Item(21).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm.Item(21).Nom
                TB_ep_9.Text = Liste_Parement_Interm.Item(21).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm.Item(21).lambda
            End If
        End If
        ' The Dalle block reads Liste_Dalle_Interm with the same row chain and the same index 21.
        ' It runs after the Parement block, so when both flags are True the Dalle values replace
        ' the Parement ones in the chosen row.
        If DalleSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(21).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm.Item(21).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm.Item(21).Nom
                TB_ep_9.Text = Liste_Dalle_Interm.Item(21).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm.Item(21).lambda
            End If
        End If
        ' The Iso block follows the same rule with Liste_Iso_Interm. It overwrites whatever the
        ' Parement or Dalle blocks wrote to the same row when their flags are also True.
        If IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(21).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm.Item(21).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm.Item(21).Nom
                TB_ep_9.Text = Liste_Iso_Interm.Item(21).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm.Item(21).lambda
            End If
        End If
        ' The Revet block runs last of the four. When RevetSelec is True, its entry is what the
        ' row finally shows, whatever the other three flags hold.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(21).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm.Item(21).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm.Item(21).Nom
                TB_ep_9.Text = Liste_Revet_Interm.Item(21).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm.Item(21).lambda
            End If
        End If


        ' Dispo is set to True unconditionally, whether or not any text box was filled.
        Dispo = True
        ' All four selection flags are cleared together, not only the one that was used. A second
        ' click without a new selection therefore leaves the rows untouched. If the clearing moved
        ' above the copy blocks, nothing would ever be copied. The row flags B1 to B9 are not
        ' reset here, so the row choice survives into the next click.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False


    End Sub

#End Region

#End Region


End Class
