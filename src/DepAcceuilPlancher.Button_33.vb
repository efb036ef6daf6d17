' Copies one material entry into one row of text boxes when Button_33 is clicked, using flags the
' form shares between handlers. One of five category flags (ChapeSelec, DalleSelec, IsoSelec,
' RevetSelec, SolSelec) picks which list to read, and a row flag from B1 to B9 picks which
' numbered set of TB_typecomp, TB_typemat, TB_ep and TB_lambda boxes receives the values. Every
' branch reads the entry at index 23 of its list. The flags must be set before the click, because
' the handler clears every category flag and sets Dispo once it has run.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Earlier tests win at both levels. The categories are checked in the order Chape, Dalle, Iso,
    ''' Revet, Sol. Within a category, the lowest-numbered true row flag is used, so with B2 and B5
    ''' both true only row 2 is written. If no category flag is true, or the chosen category has no
    ''' true row flag, no text box changes, but the flag reset at the end still runs.
    ''' </summary>
    Private Sub Button_33_Click(sender As Object, e As EventArgs) Handles Button_33.Click

        ' effacerButtons_10 is called before any text box is written, so it runs on every click,
        ' including clicks that end up copying nothing.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whichever branch is taken and whether or not a row
        ' is filled.
        BT_retour.Visible = False
        ' Example: with ChapeSelec and B3 true, row 3 gets TypeMat, Nom, Epbase and lambda from
        ' Liste_Chape_Interm(23), then all five category flags become False. A second click before
        ' any flag is set again skips every branch and changes no box.
        If ChapeSelec = True Then
            ' Each row takes four fields from entry 23 of the chosen list, in a fixed order:
            ' TypeMat into TB_typecomp_n, Nom into TB_typemat_n, Epbase into TB_ep_n and lambda
            ' into TB_lambda_n. The rows of the other text boxes keep their current text.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(23).Nom
                TB_ep_1.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(23).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(23).Nom
                TB_ep_2.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(23).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(23).Nom
                TB_ep_3.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(23).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(23).Nom
                TB_ep_4.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(23).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(23).Nom
                TB_ep_5.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(23).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(23).Nom
                TB_ep_6.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(23).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(23).Nom
                TB_ep_7.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(23).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(23).Nom
                TB_ep_8.Text = Liste_Chape_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(23).lambda
            End If

        ElseIf DalleSelec = True Then
            ' This branch uses the same row-to-box mapping as the Chape branch but reads
            ' Liste_Dalle_Interm. A change to the index or to the fields copied has to be repeated
            ' in all five category branches to keep them in step.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(23).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(23).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(23).lambda
            End If

        ElseIf IsoSelec = True Then
            ' This branch is reached only when ChapeSelec and DalleSelec are both false, so a
            ' stale true Chape or Dalle flag would hide an Iso selection.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(23).Nom
                TB_ep_1.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(23).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(23).Nom
                TB_ep_2.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(23).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(23).Nom
                TB_ep_3.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(23).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(23).Nom
                TB_ep_4.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(23).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(23).Nom
                TB_ep_5.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(23).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(23).Nom
                TB_ep_6.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(23).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(23).Nom
                TB_ep_7.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(23).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(23).Nom
                TB_ep_8.Text = Liste_Iso_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(23).lambda
            End If

        ElseIf RevetSelec = True Then
            ' This branch is reached only when the three earlier category flags are all false. It
            ' reads Liste_Revet_Interm with the same four-field copy per row.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(23).Nom
                TB_ep_1.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(23).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(23).Nom
                TB_ep_2.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(23).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(23).Nom
                TB_ep_3.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(23).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(23).Nom
                TB_ep_4.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(23).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(23).Nom
                TB_ep_5.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(23).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(23).Nom
                TB_ep_6.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(23).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(23).Nom
                TB_ep_7.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(23).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(23).Nom
                TB_ep_8.Text = Liste_Revet_Interm(23).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(23).lambda
            End If

        ElseIf SolSelec = True Then
            ' The Sol branch differs from the others in two ways. It covers rows 2 to 9 with no B1
            ' test, so with SolSelec and only B1 true nothing is copied. It also copies three
            ' fields, leaving TB_ep_n with whatever text it already held.
            If B2 = True Then
                ' The field order matches the other branches with the thickness step removed:
                ' TypeMat, then Nom, then lambda.
                TB_typecomp_2.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(23).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(23).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(23).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(23).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(23).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(23).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(23).lambda
            ElseIf B9 = True Then
                ' B9 is tested only inside the Sol branch. The other four categories stop at B8,
                ' so a true B9 with any of them as the category copies nothing.
                TB_typecomp_9.Text = Liste_Sol_Interm(23).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(23).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(23).lambda
            End If
        End If


        ' Dispo becomes True after every click, whether a row was filled or not.
        Dispo = True
        ' Clearing all five category flags means the next click copies nothing until another
        ' handler sets one again. The row flags B1 to B9 are not reset here, so the last row
        ' choice stays in effect.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub

End Class
