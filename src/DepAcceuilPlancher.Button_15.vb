' Copies one fixed entry, at index 5, from one of five material lists into one row of textboxes
' when Button_15 is clicked. Shared form state drives the copy. The flags ChapeSelec, DalleSelec,
' IsoSelec, RevetSelec and SolSelec pick the list. The row flags B1 to B9 pick which numbered set
' of TB_typecomp, TB_typemat, TB_ep and TB_lambda boxes receives TypeMat, Nom, Epbase and lambda.
' Another handler must set one selection flag and one row flag before the click, because this
' handler only reads them. Afterwards it sets Dispo and clears every selection flag, so one click
' uses up the choice.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs through the Handles clause on each click of Button_15; sender and e are not read, so
    ''' the same result follows however the click is raised.
    ''' </summary>
    Private Sub Button_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_15.Click

        ' effacerButtons_10 is called first, before any textbox is written, so nothing it does in
        ' this handler can overwrite the values copied below.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a selection flag is set, and nothing
        ' in this handler shows it again.
        BT_retour.Visible = False

        ' The selection flags are tested in a fixed order and only the first true one is used. If
        ' ChapeSelec and IsoSelec are both true, for example, the Chape list is copied and the Iso
        ' list is ignored. When none is true, no textbox changes, but the reset at the end still
        ' runs.
        If ChapeSelec Then
            ' Within a category the row flags are tested in order, B1 to B8, and only the first
            ' true one is written, so at most one row is filled per click. If no row flag is set,
            ' nothing is written. The row flags are not cleared here and keep their values for the
            ' next click.
            If B1 Then
                ' Index 5 is fixed for this button, so every branch reads the same position of
                ' whichever list is chosen. The four properties land in matching boxes of the row:
                ' TypeMat in TB_typecomp, Nom in TB_typemat, Epbase in TB_ep and lambda in
                ' TB_lambda.
                TB_typecomp_1.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(5).Nom
                ' If Epbase is numeric, CStr formats it with the current culture. Under a culture
                ' that uses a decimal comma, a value of 0.5 appears as "0,5", so any code that
                ' parses these boxes back must use the same culture.
                TB_ep_1.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_1.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(5).Nom
                TB_ep_2.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_2.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(5).Nom
                TB_ep_3.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_3.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(5).Nom
                TB_ep_4.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_4.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(5).Nom
                TB_ep_5.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_5.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(5).Nom
                TB_ep_6.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_6.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(5).Nom
                TB_ep_7.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_7.Text = CStr(Liste_Chape_Interm(5).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Chape_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(5).Nom
                TB_ep_8.Text = CStr(Liste_Chape_Interm(5).Epbase)
                TB_lambda_8.Text = CStr(Liste_Chape_Interm(5).lambda)
            End If
        ElseIf DalleSelec Then
            ' Same pattern as the Chape branch, but reading Liste_Dalle_Interm; the row that is
            ' written still depends only on the first true B flag.
            If B1 Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_1.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_1.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_2.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_2.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_3.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_3.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_4.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_4.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_5.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_5.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_6.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_6.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_7.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_7.Text = CStr(Liste_Dalle_Interm(5).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(5).Nom
                TB_ep_8.Text = CStr(Liste_Dalle_Interm(5).Epbase)
                TB_lambda_8.Text = CStr(Liste_Dalle_Interm(5).lambda)
            End If
        ElseIf IsoSelec Then
            ' Iso branch: the same property-to-box mapping, fed from Liste_Iso_Interm at index 5.
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(5).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(5).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(5).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(5).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(5).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(5).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(5).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(5).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(5).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(5).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(5).lambda)
            End If
        ElseIf RevetSelec Then
            ' Revet branch: the same property-to-box mapping, fed from Liste_Revet_Interm at index
            ' 5.
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(5).Nom
                TB_ep_1.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_1.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(5).Nom
                TB_ep_2.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_2.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(5).Nom
                TB_ep_3.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_3.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(5).Nom
                TB_ep_4.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_4.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(5).Nom
                TB_ep_5.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_5.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(5).Nom
                TB_ep_6.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_6.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(5).Nom
                TB_ep_7.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_7.Text = CStr(Liste_Revet_Interm(5).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(5).Nom
                TB_ep_8.Text = CStr(Liste_Revet_Interm(5).Epbase)
                TB_lambda_8.Text = CStr(Liste_Revet_Interm(5).lambda)
            End If
        ElseIf SolSelec Then
            ' The Sol branch differs from the other four. Its rows run from B2 to B9 instead of B1
            ' to B8, so a set B1 writes nothing here, and B9 is read only in this branch. Only
            ' three boxes are filled per row.
            If B2 Then
                TB_typecomp_2.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(5).Nom
                ' No TB_ep box is written for Sol, so the thickness box of the target row keeps
                ' whatever text it already held; Epbase of the Sol entry is never read.
                TB_lambda_2.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_3.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_4.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_5.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_6.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_7.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_8.Text = CStr(Liste_Sol_Interm(5).lambda)
            ElseIf B9 Then
                ' TB_typecomp_9, TB_typemat_9 and TB_lambda_9 are written only from this branch,
                ' so row 9 receives values only while SolSelec is the active selection.
                TB_typecomp_9.Text = Liste_Sol_Interm(5).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(5).Nom
                TB_lambda_9.Text = CStr(Liste_Sol_Interm(5).lambda)
            End If
        End If
        ' Dispo is set to True on every click, including when no branch matched and nothing was
        ' copied, so code that reads Dispo cannot tell from it whether a row was actually filled.
        Dispo = True
        ' Clearing all five selection flags means a second click on Button_15 changes no textbox
        ' until another handler sets one of them again. Leaving any of them set would make the
        ' next click repeat the copy into the row picked by the unchanged B flags.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub
End Class
