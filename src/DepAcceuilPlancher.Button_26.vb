' Copies one fixed catalogue entry into one row of the form's material-layer text boxes when
' Button_26 is clicked. Before the click, one of the category flags (ChapeSelec, DalleSelec,
' IsoSelec, RevetSelec, SolSelec) picks the source list, and one of the row flags (B1 to B9) picks
' the target row of text boxes. The handler reads the entry at index 16 of that list and writes
' its TypeMat, Nom, Epbase and lambda into the matching TB_typecomp_n, TB_typemat_n, TB_ep_n and
' TB_lambda_n boxes. It then sets Dispo and clears every category flag, so each pick needs a fresh
' category selection.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The row and category flags are form-level state read here, not parameters, so they must be
    ''' set before this button is pressed. The handler changes the row flags B1 to B9 only by
    ''' reading them; it never resets them.
    ''' </summary>
    Private Sub Button_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_26.Click
        ' effacerButtons_10 runs first, whichever category and row are chosen. It also runs when
        ' no flag is set and nothing is copied.
        effacerButtons_10()
        ' BT_retour is hidden on every click, even if no branch below matches.
        BT_retour.Visible = False

        ' The categories form an ElseIf chain, so only the first true flag in the order Chape,
        ' Dalle, Iso, Revet, Sol is used. For example, if both ChapeSelec and IsoSelec are True,
        ' only Liste_Chape_Interm is read.
        If ChapeSelec = True Then
            ' The row tests are also an ElseIf chain, so the lowest-numbered true flag wins. With
            ' B2 and B5 both True, only row 2 is filled and row 5 keeps its text. In this branch
            ' and the next three, rows 1 to 8 are handled and B9 is not tested.
            If B1 = True Then
                ' Every branch reads the same position, Item(16), so this button always maps to
                ' that one entry in whichever list is active. The chosen list must hold an entry
                ' at index 16. The property values are assigned to Text as they are, with any
                ' conversion to string left implicit.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm.Item(16).Nom
                ' Epbase goes to the thickness box for the row. The Sol branch below is the one
                ' branch that leaves that box untouched.
                TB_ep_1.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_2.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_3.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_4.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_5.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_6.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_7.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(16).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(16).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(16).Nom
                TB_ep_8.Text = Liste_Chape_Interm.Item(16).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm.Item(16).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Same row mapping as the Chape branch, but the source is Liste_Dalle_Interm. The same
            ' four fields fill the same four boxes per row.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(16).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(16).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(16).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(16).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(16).lambda
            End If
        ElseIf IsoSelec = True Then
            ' The insulation branch repeats the eight-row pattern from Liste_Iso_Interm, again
            ' reading entry 16 for rows 1 to 8.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(16).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(16).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(16).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(16).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(16).lambda
            End If
        ElseIf RevetSelec = True Then
            ' The coating branch repeats the pattern from Liste_Revet_Interm with the same rows
            ' and fields.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(16).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(16).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(16).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(16).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(16).lambda
            End If
        ElseIf SolSelec = True Then
            ' The Sol branch differs from the other four. It tests B2 to B9 instead of B1 to B8,
            ' and it writes only three boxes per row, with no TB_ep. If B1 is True and B2 to B9
            ' are all False, nothing is copied. If B1 and B4 are both True, row 4 is filled,
            ' because B1 is never tested here.
            If B2 = True Then
                ' Only type, name and lambda come from Liste_Sol_Interm, so any existing text in
                ' TB_ep_2 is left as it was.
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_2.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_3.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_4.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_5.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_6.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_7.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_8.Text = Liste_Sol_Interm.Item(16).lambda
            ElseIf B9 = True Then
                ' Row 9 is reachable only through the Sol branch. The other categories have no B9
                ' test, so TB_typecomp_9, TB_typemat_9 and TB_lambda_9 are written by this handler
                ' only when SolSelec is the active category.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(16).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(16).Nom
                TB_lambda_9.Text = Liste_Sol_Interm.Item(16).lambda
            End If
        End If

        ' Dispo is set True on every click, whether or not a row was filled. This includes the
        ' case where no category flag or no matching row flag was set.
        Dispo = True
        ' All five category flags are cleared together, not just the one that was used. The next
        ' click on this button then copies nothing until another handler sets a category again,
        ' while BT_retour is still hidden and effacerButtons_10 still runs.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False
    End Sub
End Class
