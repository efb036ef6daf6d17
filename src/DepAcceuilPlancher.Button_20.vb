' Handles one button of the form in two modes chosen by the shared Dispo flag. When Dispo is
' False, the click calls affListeDalle and makes DalleSelec the chosen category, clearing the
' chape, iso and revet flags. When Dispo is True, it reads the entry at index 10 of the list for
' whichever category flag is set. It then writes that entry's fields into the text boxes of the
' row whose B flag is set. The category flags, the row flags B1 to B9 and the five lists are
' form-level state that must be set before a fill click has any row to write. Either way the click
' leaves Dispo True, so the next click of this button takes the fill path.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Every fill path reads position 10 of its list, so this button is tied to that one slot. The
    ''' chosen list must have an entry at index 10, or the first read in that branch fails before
    ''' any box of the row is written.
    ''' </summary>
    Private Sub Button_20_Click(sender As Object, e As EventArgs) Handles Button_20.Click
        ' When Dispo is False, this click only arms a category for a later click and does not fill
        ' any row.
        If Dispo = False Then
            affListeDalle()
            ' Only dalle is armed here. SolSelec is left as it was, but a leftover True value
            ' cannot be reached on the next fill, because DalleSelec is tested before SolSelec in
            ' the ElseIf chain below.
            ChapeSelec = False
            DalleSelec = True
            IsoSelec = False
            RevetSelec = False
        Else
            ' The fill path calls effacerButtons_10 and hides BT_retour before any flag is tested.
            ' Both therefore happen even when no category or row flag is set and nothing ends up
            ' written.
            effacerButtons_10()
            BT_retour.Visible = False
            ' Category flags are tested in the order chape, dalle, iso, revet, sol, and only the
            ' first True one is used. For example, with ChapeSelec and IsoSelec both True, the
            ' chape list is read and the iso list is ignored.
            If ChapeSelec = True Then
                ' Row flags are tested from B1 upward and only the first True row is written. With
                ' B3 and B5 both True, only the row-3 boxes change. If no B flag is True, nothing
                ' is written, yet the category flags are still cleared below.
                If B1 = True Then
                    ' Each row receives four fields from the same entry: TypeMat, Nom, Epbase and
                    ' lambda, placed in the typecomp, typemat, ep and lambda boxes of that row's
                    ' number. The values are assigned straight to Text with no formatting step.
                    TB_typecomp_1.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_1.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_1.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_1.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B2 = True Then
                    ' Row 2 follows the same four-field pattern as row 1. Only the box suffix
                    ' changes, and it matches the number of the B flag that selected the row.
                    TB_typecomp_2.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_2.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_2.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_2.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_3.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_3.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_3.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_4.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_4.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_4.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_5.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_5.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_5.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_6.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_6.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_6.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_7.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_7.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_7.Text = Liste_Chape_Interm.Item(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Chape_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_8.Text = Liste_Chape_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_8.Text = Liste_Chape_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_8.Text = Liste_Chape_Interm.Item(10).lambda
                End If
            ElseIf DalleSelec = True Then
                ' The same row mapping as the chape branch, reading Liste_Dalle_Interm instead.
                ' This is the branch the Dispo False path arms, so an arming click followed by a
                ' fill click lands here, provided no earlier category flag was left True.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_1.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_1.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_1.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_2.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_2.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_2.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_3.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_3.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_3.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_4.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_4.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_4.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_5.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_5.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_5.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_6.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_6.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_6.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_7.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_7.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_7.Text = Liste_Dalle_Interm.Item(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_8.Text = Liste_Dalle_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_8.Text = Liste_Dalle_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_8.Text = Liste_Dalle_Interm.Item(10).lambda
                End If
            ElseIf IsoSelec = True Then
                ' The same row mapping again, reading Liste_Iso_Interm. Any change to which fields
                ' reach which boxes has to be repeated in every category branch, since each branch
                ' writes the rows itself.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_1.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_1.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_1.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_2.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_2.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_2.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_3.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_3.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_3.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_4.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_4.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_4.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_5.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_5.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_5.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_6.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_6.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_6.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_7.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_7.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_7.Text = Liste_Iso_Interm.Item(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_8.Text = Liste_Iso_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_8.Text = Liste_Iso_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_8.Text = Liste_Iso_Interm.Item(10).lambda
                End If
            ElseIf RevetSelec = True Then
                ' The same row mapping, reading Liste_Revet_Interm, and covering rows 1 to 8 like
                ' the chape, dalle and iso branches.
                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_1.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_1.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_1.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_2.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_2.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_2.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_3.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_3.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_3.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_4.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_4.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_4.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_5.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_5.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_5.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_6.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_6.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_6.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_7.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_7.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_7.Text = Liste_Revet_Interm.Item(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_8.Text = Liste_Revet_Interm.Item(10).Nom '(chape A, ...)
                    TB_ep_8.Text = Liste_Revet_Interm.Item(10).Epbase ' (mm)
                    TB_lambda_8.Text = Liste_Revet_Interm.Item(10).lambda
                End If
            ElseIf SolSelec = True Then
                ' The sol branch covers rows 2 to 9 instead of 1 to 8. B1 is not checked here, so
                ' a sol fill with only B1 set writes nothing, and B9 with its row-9 boxes is
                ' reachable only through this branch.
                If B2 = True Then
                    ' Only three fields are copied for sol entries. Epbase is never read, so the
                    ' TB_ep box of the chosen row keeps whatever text it held before the click.
                    TB_typecomp_2.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_2.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_2.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_3.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_3.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_4.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_4.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_5.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_5.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_6.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_6.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_7.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_7.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_8.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_8.Text = Liste_Sol_Interm.Item(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Sol_Interm.Item(10).TypeMat '(chapes, dalles)
                    TB_typemat_9.Text = Liste_Sol_Interm.Item(10).Nom '(chape A, ...)
                    TB_lambda_9.Text = Liste_Sol_Interm.Item(10).lambda
                End If
            End If
            ' All five category flags, SolSelec included, are cleared after a fill. A second fill
            ' click without re-arming a category therefore writes no row. The B row flags are left
            ' unchanged, so the same row stays targeted for the next fill.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = False
        End If
        ' This is set on both paths. After an arming click, the following click fills a row. This
        ' handler never sets Dispo back to False, so repeated clicks keep taking the fill path.
        Dispo = True
    End Sub
End Class
