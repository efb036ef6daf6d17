' Partial part of the DepAcceuilPlafond form whose Button_27 click copies the entry at index 17 of
' one intermediate list into one of nine rows of text boxes. Four list flags (ParementSelec,
' DalleSelec, IsoSelec, RevetSelec) pick the source list, and nine flags B1 to B9 pick the target
' row. Both sets of flags are set outside this handler, before the click. Each row receives four
' fields of the entry: TypeMat, Nom, Epbase and lambda. After copying, the handler sets Dispo and
' clears the four list flags, so each click uses up one list selection.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Variables de form qui stocKe les différents éléments qui composent les volumes 
    ''' </summary>
    ''' <summary>
    ''' These lists may stay Nothing while their selection flag is False, because the handler reads
    ''' a list only when its flag is set.
    ''' </summary>

    Private Sub Button_27_Click(sender As Object, e As EventArgs) Handles Button_27.Click
        ' effacerButtons_10 runs before any text box is filled. It is called on every click, even
        ' when no flag is set and nothing is copied afterwards.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a row ends up being filled.
        BT_retour.Visible = False

        ' The four list blocks are separate If statements, not an ElseIf chain. If two list flags
        ' are True at once, both blocks write to the same row and the later block wins, so the
        ' precedence is Revet over Iso over Dalle over Parement.
        If ParementSelec = True Then
            ' Row choice is an ElseIf chain, so only the lowest-numbered B flag that is True is
            ' filled. With B2 and B5 both True, only row 2 changes. If no B flag is True, no text
            ' box is written, yet the list flags are still cleared at the end.
            If B1 = True Then
                ' Index 17 is fixed for this button. The list must hold an entry at that index;
                ' otherwise Item throws, and the flag reset at the end of the handler is skipped,
                ' leaving the selection flags still set.
                TB_typecomp_1.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm.Item(17).Nom
                ' Epbase and lambda are assigned straight to Text. If they are not strings, this
                ' relies on Visual Basic's implicit conversion to String.
                TB_ep_1.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_2.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_3.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_4.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_5.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_6.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_7.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_8.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm.Item(17).lambda
            ElseIf B9 = True Then
                ' Each branch writes the same four fields to its own row. A field added to the
                ' rows has to be copied into all nine branches of all four blocks, 36 places in
                ' total.
                TB_typecomp_9.Text = Liste_Parement_Interm.Item(17).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm.Item(17).Nom
                TB_ep_9.Text = Liste_Parement_Interm.Item(17).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm.Item(17).lambda
            End If
        End If

        ' Worked example: with DalleSelec True and B3 True, TB_typecomp_3, TB_typemat_3, TB_ep_3
        ' and TB_lambda_3 receive TypeMat, Nom, Epbase and lambda of Liste_Dalle_Interm.Item(17).
        ' If ParementSelec was also True, the Parement values written just before are overwritten
        ' here.
        If DalleSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(17).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm.Item(17).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm.Item(17).Nom
                TB_ep_9.Text = Liste_Dalle_Interm.Item(17).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm.Item(17).lambda
            End If
        End If

        ' Same pattern, reading Liste_Iso_Interm. If IsoSelec is True while that list is still
        ' Nothing, the first Item(17) read fails, and nothing after it in the handler runs.
        If IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(17).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm.Item(17).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm.Item(17).Nom
                TB_ep_9.Text = Liste_Iso_Interm.Item(17).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm.Item(17).lambda
            End If
        End If

        ' This is the last block, so its values are the ones left in the row whenever RevetSelec
        ' is True together with any other list flag.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(17).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm.Item(17).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm.Item(17).Nom
                TB_ep_9.Text = Liste_Revet_Interm.Item(17).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm.Item(17).lambda
            End If
        End If

        ' Dispo is set True only after every write above has succeeded. An exception in any
        ' Item(17) read leaves Dispo unchanged.
        Dispo = True
        ' Clearing all four list flags means a repeated click without a new selection runs only
        ' the first two steps and fills nothing. The B flags are not touched here, so the next
        ' list selection targets the same row unless other code changes them.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub

End Class
