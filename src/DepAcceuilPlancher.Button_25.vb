Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button_25_Click reads only item 15 of these lists. Whatever fills them must leave at least
    ''' 16 entries in the list of the active category.
    ''' </summary>



    ''' <summary>
    ''' Copies item 15 of the active category's list into exactly one row, then resets the category
    ''' state. If no category flag is True, no row changes but the reset still happens.
    ''' </summary>
    Private Sub Button_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_25.Click
        ' This runs before any flag is tested, so it runs even when nothing is written.
        effacerButtons_10()
        ' BT_retour is hidden before any category test, so it disappears on every confirm, whether
        ' or not a row is written. Button_22_Click's fill mode hides it the same way.
        BT_retour.Visible = False
        ' The ElseIf chain means only the first True category is used. If two category flags are
        ' True, the later ones are ignored for this confirm.
        If ChapeSelec = True Then
            ' Only the first True row flag is used. For example, with B2 and B5 both True, only
            ' row 2 is filled. For the first four categories, B9 is never tested, so row 9 can't
            ' receive a screed, slab, insulation or covering material.
            If B1 = True Then
                ' The index is fixed at 15. A list with fewer than 16 items throws
                ' ArgumentOutOfRangeException, and a Nothing list throws NullReferenceException.
                ' Either way the reset at the end is skipped, so the category flags stay set.
                TB_typecomp_1.Text = Liste_Chape_Interm(15).TypeMat
                ' Nom, Epbase and lambda are read from the same item 15 as TypeMat, so the four
                ' boxes of a row show one entry of the list.
                TB_typemat_1.Text = Liste_Chape_Interm(15).Nom
                TB_ep_1.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(15).lambda
            ElseIf B2 = True Then
                ' Each branch differs only in the row number of its four text boxes. Adding a row
                ' means adding a branch in every category block, both here and in Button_22_Click,
                ' which repeats the same layout with index 12.
                TB_typecomp_2.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(15).Nom
                TB_ep_2.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(15).Nom
                TB_ep_3.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(15).lambda
            ElseIf B4 = True Then
                ' The row flags are never changed in this handler. A row stays the target of later
                ' confirms until other code changes its flag.
                TB_typecomp_4.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(15).Nom
                TB_ep_4.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(15).Nom
                TB_ep_5.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(15).Nom
                TB_ep_6.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(15).Nom
                TB_ep_7.Text = Liste_Chape_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(15).Nom
                TB_ep_8.Text = Liste_Chape_Interm(15).Epbase
                ' If none of B1 to B8 is True, the Chape block writes nothing and control goes
                ' straight to the reset at the end.
                TB_lambda_8.Text = Liste_Chape_Interm(15).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False. Categories are tested in the fixed order
            ' Chape, Dalle, Iso, Revet, Sol. With DalleSelec and RevetSelec both True,
            ' Liste_Dalle_Interm(15) is used and Liste_Revet_Interm is not read.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(15).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(15).lambda
            End If
        ElseIf IsoSelec = True Then
            ' The Iso block uses the same row mapping as Chape and Dalle but reads
            ' Liste_Iso_Interm. That list needs 16 or more items whenever IsoSelec can be True at
            ' this point.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(15).Nom
                TB_ep_1.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(15).Nom
                TB_ep_2.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(15).Nom
                TB_ep_3.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(15).Nom
                TB_ep_4.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(15).Nom
                TB_ep_5.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(15).Nom
                TB_ep_6.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(15).Nom
                TB_ep_7.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(15).Nom
                TB_ep_8.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(15).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Button_22_Click's list-opening click leaves only RevetSelec True among Chape, Dalle,
            ' Iso and Revet. That click followed by this one therefore lands here and copies
            ' Liste_Revet_Interm(15).
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(15).Nom
                TB_ep_1.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(15).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(15).Nom
                TB_ep_2.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(15).Nom
                TB_ep_3.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(15).Nom
                TB_ep_4.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(15).Nom
                TB_ep_5.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(15).Nom
                TB_ep_6.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(15).Nom
                TB_ep_7.Text = Liste_Revet_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(15).Nom
                TB_ep_8.Text = Liste_Revet_Interm(15).Epbase
                ' If no row flag is True, a Revet confirm only hides BT_retour, calls
                ' effacerButtons_10 and runs the reset.
                TB_lambda_8.Text = Liste_Revet_Interm(15).lambda
            End If
        ElseIf SolSelec = True Then
            ' B1 is not tested here, so row 1 can't receive a Sol material. With only B1 True,
            ' nothing is written.
            If B2 = True Then
                ' Only TypeMat, Nom and lambda are copied for Sol rows. The TB_ep boxes are not
                ' written in this block, so a row that earlier held another category's entry keeps
                ' its old TB_ep text.
                TB_typecomp_2.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(15).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(15).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(15).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(15).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(15).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(15).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(15).lambda
            ElseIf B9 = True Then
                ' TB_typecomp_9, TB_typemat_9 and TB_lambda_9 are written nowhere else in this
                ' handler, and TB_ep_9 is not written at all.
                TB_typecomp_9.Text = Liste_Sol_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(15).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(15).lambda
            End If
        End If
        ' This point is reached only if no exception was thrown above. The B1 to B9 flags are
        ' deliberately left untouched here.
        Dispo = True
        ' Dispo was set True just above, so after this confirm the next Button_22 click goes to
        ' its fill branch instead of opening the list. Clearing all five categories means a later
        ' confirm writes nothing until a category is chosen again.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        ' Worked example: one list-opening click, then two confirms. The first confirm fills a row
        ' from Liste_Revet_Interm(15). The second finds every category False and only hides
        ' BT_retour and calls effacerButtons_10.
        RevetSelec = False
        ' SolSelec is reset here as well, which Button_22_Click's list-opening mode does not do.
        SolSelec = False
    End Sub
End Class
