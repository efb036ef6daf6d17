' Handles a click on Button_16 by copying one material entry, always the one at index 6, from one
' of four intermediate material lists (facing, slab, insulation, covering) into one numbered row
' of four text boxes: component type, material name, thickness and lambda. Four selection flags
' decide which list is read, and the nine flags B1 to B9 decide which row is written. The handler
' reads these form-level flags but does not set them, except for the reset at the end. That reset
' clears the four selection flags so the next click starts without a list chosen.
Imports Microsoft.Win32

Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every list is read with the fixed index 6. If a list is a zero-based array or List, it must
    ''' hold at least seven entries whenever its flag is True, or the read throws before any later
    ''' block runs.
    ''' </summary>
    Private Sub Button_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_16.Click
        ' Called first, ahead of every text box write below, so anything it resets on the form
        ' cannot overwrite the values this handler copies in.
        effacerButtons_10()
        ' BT_retour is hidden on every click, even when none of the four selection flags is True
        ' and no row gets written.
        Me.BT_retour.Visible = False
        ' On intègre du parement dans le composant
        If ParementSelec = True Then
            ' The B flags are tested in ElseIf order, so only the first True one from B1 to B9
            ' gets its row written. For example, with B3 and B5 both True, only the _3 text boxes
            ' change and row 5 is left alone. With none True, this list writes nothing.
            If B1 = True Then
                ' Each row receives the same four fields in the same order: TypeMat into typecomp,
                ' Nom into typemat, Epbase into ep and lambda into lambda. Keep this mapping
                ' identical in all nine branches of all four blocks, or rows will disagree
                ' depending on which list filled them.
                Me.TB_typecomp_1.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Parement_Interm(6).Nom
                ' Epbase and lambda are assigned straight to Text with no explicit formatting, so
                ' the boxes show whatever default string form those values take.
                Me.TB_ep_1.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_2.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_3.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_4.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_5.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_6.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_7.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_8.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Parement_Interm(6).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Parement_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Parement_Interm(6).Nom
                Me.TB_ep_9.Text = Me.Liste_Parement_Interm(6).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Parement_Interm(6).lambda
            End If
        End If
        ' On intègre une dalle dans le composant
        If DalleSelec = True Then
            ' This is a separate If, not an ElseIf of the facing block. If ParementSelec and
            ' DalleSelec were both True, the slab entry would overwrite the facing entry in the
            ' same row. Across the four blocks, the last True selection flag decides what the row
            ' ends up showing.
            If B1 = True Then
                ' Same row choice as the facing block: the first True flag from B1 to B9 picks the
                ' suffix, and Liste_Dalle_Interm(6) is copied whatever row is targeted.
                Me.TB_typecomp_1.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_1.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_2.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_3.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_4.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_5.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_6.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_7.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_8.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Dalle_Interm(6).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Dalle_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Dalle_Interm(6).Nom
                Me.TB_ep_9.Text = Me.Liste_Dalle_Interm(6).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Dalle_Interm(6).lambda
            End If
        End If

        ' On intègre de l'isolation dans le composant
        If IsoSelec = True Then
            ' The insulation block follows the same pattern, reading Liste_Iso_Interm. Only entry
            ' 6 is ever copied, so changing which insulation material lands in a row means
            ' changing what sits at that position in the list, not this code.
            If B1 = True Then
                Me.TB_typecomp_1.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_1.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_2.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_3.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_4.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_5.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_6.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_7.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_8.Text = Me.Liste_Iso_Interm(6).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Iso_Interm(6).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Iso_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Iso_Interm(6).Nom
                Me.TB_ep_9.Text = Me.Liste_Iso_Interm(6).Epbase
                ' B9 is the last branch tested. If no B flag is True, the insulation entry is read
                ' nowhere and the form keeps its previous row contents.
                Me.TB_lambda_9.Text = Me.Liste_Iso_Interm(6).lambda
            End If
        End If

        ' On intègre un revêtement dans le composant
        If RevetSelec = True Then
            ' This is the last of the four blocks, so when several selection flags are True at
            ' once, Liste_Revet_Interm(6) is what finally remains in the chosen row. For example,
            ' IsoSelec and RevetSelec both True with B2 True leaves the covering values in the _2
            ' boxes.
            If B1 = True Then
                Me.TB_typecomp_1.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_1.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_2.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_3.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_4.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_5.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_6.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_7.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_8.Text = Me.Liste_Revet_Interm(6).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Revet_Interm(6).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Revet_Interm(6).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Revet_Interm(6).Nom
                Me.TB_ep_9.Text = Me.Liste_Revet_Interm(6).Epbase
                ' After the last write, control falls through to the flag reset whether or not any
                ' block or branch ran.
                Me.TB_lambda_9.Text = Me.Liste_Revet_Interm(6).lambda
            End If
        End If
        ' On Remet en place les booléens
        Dispo = True
        ' Dispo was set True just above, and all four selection flags are now cleared. A second
        ' click without a new selection only repeats the effacerButtons_10 call and the hiding of
        ' BT_retour. The B flags are not reset here, so a later selection still targets the same
        ' row unless they are changed first.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub
#Region "Matériaux intermédiaires"



#End Region
End Class
