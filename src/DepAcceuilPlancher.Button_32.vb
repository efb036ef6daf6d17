' Fills one row of material text boxes from the entry at index 22 of an intermediate material list
' when Button_32 is clicked. One of five category flags picks the source list (Liste_Chape_Interm,
' Liste_Dalle_Interm, Liste_Iso_Interm, Liste_Revet_Interm or Liste_Sol_Interm). One of the row
' flags B1 to B9 picks the destination row, whose TB_typecomp, TB_typemat, TB_ep and TB_lambda
' boxes receive TypeMat, Nom, Epbase and lambda. The flags must be set before the click, because
' the handler only reads them and never sets them to True. Afterwards it sets Dispo and clears
' every category flag, while the row flags keep their values.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs effacerButtons_10 and hides BT_retour before any branch is taken, so both happen on
    ''' every click, including clicks where no flag matches and nothing is copied.
    ''' </summary>
    Private Sub Button_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_32.Click
        effacerButtons_10()
        BT_retour.Visible = False

        ' The category test is an ElseIf chain, so only the first True flag counts: if ChapeSelec
        ' and IsoSelec are both True, the chape list is used and the iso list is ignored. The
        ' order of precedence is Chape, Dalle, Iso, Revet, Sol. With no category flag set, no text
        ' box is written, but the reset at the end still runs.
        If ChapeSelec = True Then
            ' Row flags are tested the same way, and the first True flag wins: with B3 and B5 both
            ' True, only row 3 is filled. In this branch only rows 1 to 8 are reachable; B9 is not
            ' tested, so a lone B9 leaves every box unchanged.
            If B1 = True Then
                ' Each of the four assignments indexes the list again, and the list must hold an
                ' entry at index 22; if it does not, this first read fails before any box of the
                ' row is written. The fixed index means this button always copies the entry at
                ' position 22, whatever material the list holds there.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm.Item(22).Nom
                ' Epbase and lambda are assigned straight to Text, relying on Visual Basic's
                ' implicit conversion to String if they are not already strings.
                TB_ep_1.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B2 = True Then
                ' Row 2 gets the same four fields; between rows only the target boxes change, and
                ' the source entry stays Item(22).
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_2.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_3.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_4.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_5.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_6.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_7.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(22).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(22).Nom
                TB_ep_8.Text = Liste_Chape_Interm.Item(22).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm.Item(22).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Same row dispatch as the chape branch, reading from Liste_Dalle_Interm, again at
            ' index 22 and again limited to rows 1 to 8.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(22).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(22).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(22).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(22).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Iso list, same layout: the four fields go into the four boxes of the first selected
            ' row among B1 to B8.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(22).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(22).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(22).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(22).lambda
            End If
        ElseIf RevetSelec = True Then
            ' The Revet list follows the identical pattern; the four categories before Sol differ
            ' only in the list they read.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(22).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(22).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(22).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(22).lambda
            End If
        ElseIf SolSelec = True Then
            ' The Sol branch differs from the others in three ways. Its row tests start at B2, so
            ' B1 is ignored and a lone B1 copies nothing. It reaches row 9, which no other
            ' category does. It writes no TB_ep box, so that row's TB_ep text keeps whatever it
            ' held before.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(22).Nom
                ' Only TypeMat, Nom and lambda are copied here; Epbase of the Sol entry is not
                ' read.
                TB_lambda_2.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_3.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_4.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_5.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_6.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_7.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_8.Text = Liste_Sol_Interm.Item(22).lambda
            ElseIf B9 = True Then
                ' The row 9 boxes are written only from this branch.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(22).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(22).Nom
                TB_lambda_9.Text = Liste_Sol_Interm.Item(22).lambda
            End If
        End If
        ' Dispo is set True on every click, whether or not a row was filled, so its value alone
        ' does not show that a copy happened.
        Dispo = True
        ' All five category flags are cleared, so a further click of this button copies nothing
        ' until a category is selected again. B1 to B9 are not reset here and keep pointing at the
        ' last row used.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False
    End Sub
End Class
