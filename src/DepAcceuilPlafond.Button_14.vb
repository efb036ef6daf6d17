Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button_14_Click reads index 4 of whichever list is selected. That list must not be Nothing
    ''' and must hold at least five entries, or the lookup throws.
    ''' </summary>

    ''' <summary>
    ''' Copies the fifth entry (index 4) of the selected category list into the selected layer row,
    ''' then clears the category flags. For example, with IsoSelec and B3 True, row 3's four boxes
    ''' receive Liste_Iso_Interm(4).
    ''' </summary>
    Private Sub Button_14_Click(sender As Object, e As EventArgs) Handles Button_14.Click
        ' These two steps run before any list is read. If a lookup below throws, effacerButtons_10
        ' has already run and BT_retour is already hidden, while all the flags keep their values.
        effacerButtons_10()
        ' Nothing in this handler sets BT_retour.Visible back to True, so after a click it stays
        ' hidden until other code shows it again, whether or not a row was filled.
        BT_retour.Visible = False

        ' Parement
        If ParementSelec = True Then

            ' The same nine-branch row pattern is repeated in all four category blocks. A change
            ' to the row count or to the box names has to be made in each block.
            If B1 = True Then
                ' Row flags are tested in ElseIf order from B1 to B9, so each category block fills
                ' only the lowest True row. With B2 and B5 both True, only row 2 receives the
                ' entry and row 5 keeps its old text.
                TB_typecomp_1.Text = Liste_Parement_Interm(4).TypeMat
                ' TypeMat goes to the typecomp box and Nom goes to the typemat box. The property
                ' names and box names do not pair up by name, so this mapping has to be kept in
                ' all 36 row branches (4 categories times 9 rows).
                TB_typemat_1.Text = Liste_Parement_Interm(4).Nom
                ' Thickness and conductivity are put into the boxes as strings produced by CStr,
                ' not as numbers.
                TB_ep_1.Text = CStr(Liste_Parement_Interm(4).Epbase)
                ' If Epbase and lambda are floating-point values, CStr formats them with the
                ' current culture, so a value of 0.035 can appear as "0,035". Any code that parses
                ' these boxes back has to use the same culture.
                TB_lambda_1.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(4).Nom
                TB_ep_2.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_2.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(4).Nom
                TB_ep_3.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_3.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(4).Nom
                TB_ep_4.Text = CStr(Liste_Parement_Interm(4).Epbase)
                ' Each branch writes exactly four boxes of one row. The other eight rows keep
                ' whatever text they held before the click.
                TB_lambda_4.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(4).Nom
                TB_ep_5.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_5.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(4).Nom
                TB_ep_6.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_6.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(4).Nom
                TB_ep_7.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_7.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(4).Nom
                TB_ep_8.Text = CStr(Liste_Parement_Interm(4).Epbase)
                TB_lambda_8.Text = CStr(Liste_Parement_Interm(4).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(4).Nom
                TB_ep_9.Text = CStr(Liste_Parement_Interm(4).Epbase)
                ' The Parement block reads only Liste_Parement_Interm. The other three lists are
                ' not indexed here, whatever their state.
                TB_lambda_9.Text = CStr(Liste_Parement_Interm(4).lambda)
            End If
        End If

        ' Dalle
        If DalleSelec = True Then

            ' This block runs after the Parement block. When both ParementSelec and DalleSelec are
            ' True, the Dalle values replace the Parement ones in the chosen row.
            If B1 = True Then
                ' Liste_Dalle_Interm is read only when DalleSelec is True. While the Dalle
                ' category is not selected, a Dalle list that is Nothing or has fewer than five
                ' entries causes no error. The same holds for each of the other three lists and
                ' their flags.
                TB_typecomp_1.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_1.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_1.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_2.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_2.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_3.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_3.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_4.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_4.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_5.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_5.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_6.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_6.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_7.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_7.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_8.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                TB_lambda_8.Text = CStr(Liste_Dalle_Interm(4).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(4).Nom
                TB_ep_9.Text = CStr(Liste_Dalle_Interm(4).Epbase)
                ' Worked case: ParementSelec, DalleSelec and B9 are True, and the Dalle list has
                ' three entries. Row 9 is first filled from Liste_Parement_Interm(4), then this
                ' lookup throws. Row 9 is left showing the Parement values, and all four category
                ' flags stay True.
                TB_lambda_9.Text = CStr(Liste_Dalle_Interm(4).lambda)
            End If
        End If

        ' Iso
        If IsoSelec = True Then

            ' Iso runs after Parement and Dalle. With ParementSelec, IsoSelec and B4 True, row 4
            ' first receives Liste_Parement_Interm(4) and ends with Liste_Iso_Interm(4).
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(4).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(4).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(4).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(4).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(4).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(4).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(4).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(4).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(4).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(4).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(4).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(4).lambda)
            End If
        End If

        ' Revet
        If RevetSelec = True Then

            ' With all four category flags True and B9 set, row 9 is written four times in turn.
            ' Liste_Revet_Interm(4) is what remains after the handler returns.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(4).Nom
                TB_ep_1.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_1.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(4).Nom
                TB_ep_2.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_2.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(4).Nom
                TB_ep_3.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_3.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(4).Nom
                TB_ep_4.Text = CStr(Liste_Revet_Interm(4).Epbase)
                ' No block runs after Revet, so within this handler its values are never
                ' overwritten once written.
                TB_lambda_4.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(4).Nom
                TB_ep_5.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_5.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(4).Nom
                TB_ep_6.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_6.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(4).Nom
                TB_ep_7.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_7.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(4).Nom
                TB_ep_8.Text = CStr(Liste_Revet_Interm(4).Epbase)
                TB_lambda_8.Text = CStr(Liste_Revet_Interm(4).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(4).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(4).Nom
                TB_ep_9.Text = CStr(Liste_Revet_Interm(4).Epbase)
                ' When B1 to B9 are all False, every category block falls through without writing.
                ' The handler still reaches the resets below and sets Dispo to True.
                TB_lambda_9.Text = CStr(Liste_Revet_Interm(4).lambda)
            End If
        End If

        ' This is reached only when no lookup above threw. B1..B9 keep their values here, so the
        ' row selection is not reset by this handler.
        Dispo = True
        ' Button_13_Click clears the same four flags and calls the same effacerButtons_10, so both
        ' handlers share this state. After either click, a category has to be chosen again before
        ' any of these fill buttons writes a row.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        ' Nothing between these four assignments reads the flags, so their order has no effect.
        ' All four end up False together, with Dispo set to True.
        RevetSelec = False

    End Sub
End Class
