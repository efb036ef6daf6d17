Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Material lists for each category that this form reads from. Any list that can be active when
    ''' Button_22 is clicked must hold at least 13 entries. The handler reads index 12 directly, and
    ''' a shorter list throws ArgumentOutOfRangeException.
    ''' </summary>

    ''' <summary>
    ''' Handler for one entry button of the material lists. It has two modes, set by Dispo. While
    ''' Dispo is False, the click opens the Revet list. Once Dispo is True, the click copies entry
    ''' 12 of the active category's list into the active layer row. Every click ends by setting
    ''' Dispo to True, so the first click on a fresh form always takes the first mode.
    ''' </summary>
    Private Sub Button_22_Click(sender As Object, e As EventArgs) Handles Button_22.Click
        ' Dispo is form-level state that Button_25_Click also sets to True. If Button_25 was
        ' clicked first, even the first click on this button skips opening the list and goes
        ' straight to the fill branch below.
        If Dispo = False Then
            ' The category flags below change only after this call returns. Any code it runs still
            ' sees the flags left by the previous click.
            affListeRevet()
            ' Of the four flags set here, only Revet ends up True, so the next click fills a row
            ' from Liste_Revet_Interm.
            ChapeSelec = False
            ' Clearing ChapeSelec, DalleSelec and IsoSelec matters because those three are tested
            ' before RevetSelec in the fill chain. If any of them stayed True, the next fill would
            ' read that category's list instead of Liste_Revet_Interm.
            DalleSelec = False
            IsoSelec = False
            ' SolSelec is left as it was. A leftover True SolSelec does not affect the next fill,
            ' because the fill branch tests RevetSelec before SolSelec and stops at the first True
            ' category.
            RevetSelec = True
        Else
            ' Called only in fill mode, and before any flag is tested, so it runs even when no row
            ' ends up written. The list-opening mode above never calls it and never hides
            ' BT_retour.
            effacerButtons_10()


            ' Hidden here, and this handler never shows it again.
            BT_retour.Visible = False

            ' At most one row is written per click. If no row flag that the active branch tests is
            ' True, nothing is written, but the category flags are still cleared below.
            If ChapeSelec = True Then
                ' Row flags are tested in the order B1 to B8 and only the first True one is used.
                ' With B3 and B6 both True, row 3 is filled and row 6 is not. This handler never
                ' changes the row flags, so the same row stays the target for the next fill.
                If B1 = True Then
                    ' Each row takes four values from the same entry: TypeMat, Nom, Epbase and
                    ' lambda. A new field has to be added to every row in all category branches to
                    ' keep rows consistent.
                    TB_typecomp_1.Text = Liste_Chape_Interm(12).TypeMat
                    ' An exception from the index read skips both the category reset and the Dispo
                    ' = True at the end. The form then keeps its current mode and flags for the
                    ' next click.
                    TB_typemat_1.Text = Liste_Chape_Interm(12).Nom
                    ' Epbase and lambda go into Text as they are, with no formatting or check, so
                    ' the row shows whatever the entry holds.
                    TB_ep_1.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Chape_Interm(12).lambda
                ElseIf B2 = True Then
                    ' Rows differ only in the number at the end of the four text box names. A row
                    ' n branch must write the boxes ending in _n, and a wrong digit would put
                    ' values in another row without any error.
                    TB_typecomp_2.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_2.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Chape_Interm(12).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_3.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Chape_Interm(12).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_4.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Chape_Interm(12).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_5.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Chape_Interm(12).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_6.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Chape_Interm(12).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_7.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Chape_Interm(12).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Chape_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Chape_Interm(12).Nom
                    TB_ep_8.Text = Liste_Chape_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Chape_Interm(12).lambda
                End If
            ElseIf DalleSelec = True Then
                If B1 = True Then
                    ' Reached only when ChapeSelec is False. Categories are tested in the fixed
                    ' order Chape, Dalle, Iso, Revet, Sol. With DalleSelec and IsoSelec both True,
                    ' Liste_Dalle_Interm is the list that is read.
                    TB_typecomp_1.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm(12).lambda
                ElseIf B8 = True Then
                    ' B8 is the last row flag tested for this category. With only B9 True, the
                    ' Dalle branch writes nothing, but the flags are still cleared below.
                    TB_typecomp_8.Text = Liste_Dalle_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(12).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm(12).lambda
                End If
            ElseIf IsoSelec = True Then
                If B1 = True Then
                    ' The row layout matches the branches above. Only the list changes, here to
                    ' Liste_Iso_Interm, still read at index 12.
                    TB_typecomp_1.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(12).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(12).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(12).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(12).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(12).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(12).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(12).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(12).lambda
                End If
            ElseIf RevetSelec = True Then
                If B1 = True Then
                    ' The list-opening mode selects this category. The usual sequence is one click
                    ' that opens the Revet list, then a second click that lands here and copies
                    ' Liste_Revet_Interm(12) into the targeted row.
                    TB_typecomp_1.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_1.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm(12).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_2.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm(12).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_3.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm(12).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_4.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm(12).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_5.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm(12).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_6.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm(12).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_7.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm(12).lambda
                ElseIf B8 = True Then
                    ' If none of B1 to B8 is True, a Revet fill has no visible effect beyond the
                    ' reset below. Dispo still ends True, so the next click fills again rather
                    ' than reopening the list.
                    TB_typecomp_8.Text = Liste_Revet_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(12).Nom
                    TB_ep_8.Text = Liste_Revet_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm(12).lambda
                End If
            ElseIf SolSelec = True Then
                ' The Sol branch writes three of the four row fields and never touches TB_ep_n, so
                ' that box keeps whatever text it held before. Testing starts at B2, so if B1 is
                ' the only True row flag, this branch writes nothing.
                If B2 = True Then
                    ' Liste_Sol_Interm is read only in this branch. It needs 13 or more entries
                    ' only when SolSelec can be True at fill time.
                    TB_typecomp_2.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_2.Text = Liste_Sol_Interm(12).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_3.Text = Liste_Sol_Interm(12).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_4.Text = Liste_Sol_Interm(12).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_5.Text = Liste_Sol_Interm(12).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_6.Text = Liste_Sol_Interm(12).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_7.Text = Liste_Sol_Interm(12).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_8.Text = Liste_Sol_Interm(12).lambda
                ElseIf B9 = True Then
                    ' Row 9 is written only by this branch. The other four categories test B1 to
                    ' B8 and stop there.
                    TB_typecomp_9.Text = Liste_Sol_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Sol_Interm(12).Nom
                    TB_lambda_9.Text = Liste_Sol_Interm(12).lambda
                End If
            End If

            ' Clears every category so a later click cannot reuse this selection. A category has
            ' to be set again before the next fill writes anything.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            ' SolSelec is cleared here, unlike in the list-opening mode above. After a fill, all
            ' five categories are False.
            SolSelec = False
        End If

        ' Runs in both modes, so after the first click every later click takes the fill branch.
        Dispo = True
    End Sub

End Class
