' Copies one preset material into a numbered group of text boxes on the form when Button_30 is
' clicked. The handler checks five category flags (ChapeSelec, DalleSelec, IsoSelec, RevetSelec,
' SolSelec), which must already be set before the click, and acts on the first one that is true.
' It then uses the first true flag among B1 to B9 to choose which numbered group of boxes receives
' the values. Those values always come from index 20 of the matching Liste_*_Interm collection,
' read through TypeMat, Nom, Epbase and lambda. Afterwards every category flag is cleared and
' Dispo is set, so a second click with no new category selection copies nothing.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The ElseIf chains stop at the first match. If several of B1 to B8 are true, only the
    ''' lowest-numbered group of boxes is written and the rest are left untouched.
    ''' </summary>
    Private Sub Button_30_Click(sender As Object, e As EventArgs) Handles Button_30.Click 'Confirmation de la sélection
        ' This runs before any check, so whatever effacerButtons_10 clears is cleared even when no
        ' category flag is set and nothing is copied.
        effacerButtons_10()
        ' The return button is hidden on every path, including when no branch below matches.
        BT_retour.Visible = False

        ' Categories are tested in a fixed order: Chape, Dalle, Iso, Revet, Sol. If more than one
        ' flag is true, only the first is used, and the others are simply reset at the end. Each
        ' branch reads position 20, so its list must hold at least 21 items. Otherwise ElementAt
        ' throws ArgumentOutOfRangeException on the first assignment, before any box in that group
        ' changes.
        If ChapeSelec = True Then
            ' If none of B1 to B8 is true, this branch writes nothing, but ChapeSelec is still
            ' cleared below. The selection is then lost without any visible effect.
            If B1 = True Then
                ' TB_typecomp receives TypeMat and TB_typemat receives Nom. ElementAt(20) is
                ' evaluated again on each line rather than stored, so the four boxes show the same
                ' item only if the list does not change in between.
                TB_typecomp_1.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm.ElementAt(20).Nom
                ' CStr formats numbers with the current thread culture, so an Epbase of 0.2
                ' becomes "0,2" under a French culture and "0.2" under an English or invariant
                ' one.
                TB_ep_1.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                ' lambda is formatted the same way, for example 0.035 becomes "0,035" or "0.035".
                ' Any code that parses these boxes back into numbers must use the same culture, or
                ' the value will be misread or rejected.
                TB_lambda_1.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_2.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_2.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_3.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_3.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_4.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_4.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_5.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_5.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_6.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_6.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_7.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_7.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm.ElementAt(20).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.ElementAt(20).Nom
                TB_ep_8.Text = CStr(Liste_Chape_Interm.ElementAt(20).Epbase)
                TB_lambda_8.Text = CStr(Liste_Chape_Interm.ElementAt(20).lambda)
            End If
        ElseIf DalleSelec = True Then
            ' This branch matches the Chape branch line for line; only the source list differs. A
            ' change to which boxes are filled has to be repeated in every branch to stay
            ' consistent.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_1.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_1.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_2.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_2.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_3.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_3.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_4.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_4.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_5.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_5.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_6.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_6.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_7.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_7.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.ElementAt(20).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.ElementAt(20).Nom
                TB_ep_8.Text = CStr(Liste_Dalle_Interm.ElementAt(20).Epbase)
                TB_lambda_8.Text = CStr(Liste_Dalle_Interm.ElementAt(20).lambda)
            End If
        ElseIf IsoSelec = True Then
            ' The same eight groups of boxes are filled here, this time from Liste_Iso_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.ElementAt(20).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.ElementAt(20).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm.ElementAt(20).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm.ElementAt(20).lambda)
            End If
        ElseIf RevetSelec = True Then
            ' The same eight groups of boxes are filled here, this time from Liste_Revet_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_1.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_1.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_2.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_2.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_3.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_3.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_4.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_4.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_5.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_5.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_6.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_6.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_7.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_7.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.ElementAt(20).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.ElementAt(20).Nom
                TB_ep_8.Text = CStr(Liste_Revet_Interm.ElementAt(20).Epbase)
                TB_lambda_8.Text = CStr(Liste_Revet_Interm.ElementAt(20).lambda)
            End If
        ElseIf SolSelec = True Then
            ' This branch differs from the other four. It starts at B2, so a true B1 with SolSelec
            ' writes nothing. It also reaches B9 and the ninth group of boxes, which no other
            ' category writes.
            If B2 = True Then             'Deuxième couche
                ' Only three boxes are filled per group in this branch. Epbase is never read from
                ' Liste_Sol_Interm, so the matching TB_ep box keeps whatever text it already held.
                TB_typecomp_2.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.ElementAt(20).Nom
                ' lambda goes through the same culture-dependent CStr conversion as in the other
                ' branches.
                TB_lambda_2.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_3.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_4.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_5.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_6.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_7.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_8.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            ElseIf B9 = True Then
                ' This group can only be reached through SolSelec. For example, with B2 to B8 all
                ' false and B9 true, item 20 of the Sol list lands in TB_typecomp_9, TB_typemat_9
                ' and TB_lambda_9.
                TB_typecomp_9.Text = Liste_Sol_Interm.ElementAt(20).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.ElementAt(20).Nom
                TB_lambda_9.Text = CStr(Liste_Sol_Interm.ElementAt(20).lambda)
            End If
        End If
        ' Dispo is set whether or not any branch ran. A click with every category flag false still
        ' sets it to True.
        Dispo = True
        ' All five category flags are cleared together, so the next confirmation needs a fresh
        ' category selection. B1 to B9 are not reset here and keep their values until other code
        ' changes them.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False
    End Sub

End Class
