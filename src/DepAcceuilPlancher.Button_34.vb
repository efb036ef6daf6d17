' Handles one button click on the floor-definition form: it copies the entry at index 24 of one of
' five intermediate material lists into the four text boxes of a single row, then clears the
' category selection. Which list is used depends on the first True flag among ChapeSelec,
' DalleSelec, IsoSelec, RevetSelec and SolSelec, checked in that order. Which row is filled
' depends on the first True flag among B1 to B9 inside that branch. The B flags are only read
' here, never reset, while every category flag is cleared and Dispo is set to True on every path,
' including when nothing was written.
Imports System
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch reads the same fixed index 24, so the entry at index 24 must exist in whichever
    ''' list the active category selects, or the indexing fails before any flag is reset.
    ''' </summary>
    Private Sub Button_34_Click(sender As System.Object, e As System.EventArgs) Handles Button_34.Click

        ' Runs first, before any flag is read, so it takes effect even when no category or row
        ' flag is set and nothing else changes.
        effacerButtons_10()
        ' The return button is hidden on every path, whether or not a row is filled.
        BT_retour.Visible = False
        ' ElseIf chaining means only one category is applied per click. For example, with
        ' ChapeSelec and DalleSelec both True and B2 and B5 both True, only row 2 receives the
        ' Chape entry and the Dalle list is never read.
        If ChapeSelec = True Then
            If B1 = True Then
                ' A row is the group of TB_typecomp_n, TB_typemat_n, TB_ep_n and TB_lambda_n with
                ' the same suffix n, filled from the TypeMat, Nom, Epbase and lambda members of
                ' one entry.
                TB_typecomp_1.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(24).Nom
                TB_ep_1.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(24).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(24).Nom
                TB_ep_2.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(24).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(24).Nom
                TB_ep_3.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(24).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(24).Nom
                TB_ep_4.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(24).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(24).Nom
                TB_ep_5.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(24).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(24).Nom
                TB_ep_6.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(24).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(24).Nom
                TB_ep_7.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(24).lambda
            ElseIf B8 = True Then
                ' This is the last row tested for this category. B9 is not checked here, so with
                ' only B9 True the Chape entry is not written, yet the flags at the end are still
                ' cleared.
                TB_typecomp_8.Text = Liste_Chape_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(24).Nom
                TB_ep_8.Text = Liste_Chape_Interm(24).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(24).lambda
            End If
        ElseIf DalleSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(24).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(24).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(24).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(24).lambda
            End If
        ElseIf IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(24).Nom
                TB_ep_1.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(24).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(24).Nom
                TB_ep_2.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(24).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(24).Nom
                TB_ep_3.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(24).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(24).Nom
                TB_ep_4.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(24).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(24).Nom
                TB_ep_5.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(24).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(24).Nom
                TB_ep_6.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(24).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(24).Nom
                TB_ep_7.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(24).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(24).Nom
                TB_ep_8.Text = Liste_Iso_Interm(24).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(24).lambda
            End If
        ElseIf RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(24).Nom
                TB_ep_1.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(24).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(24).Nom
                TB_ep_2.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(24).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(24).Nom
                TB_ep_3.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(24).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(24).Nom
                TB_ep_4.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(24).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(24).Nom
                TB_ep_5.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(24).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(24).Nom
                TB_ep_6.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(24).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(24).Nom
                TB_ep_7.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(24).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(24).Nom
                TB_ep_8.Text = Liste_Revet_Interm(24).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(24).lambda
            End If
        ElseIf SolSelec = True Then
            ' There is no B1 test here, so a Sol selection with only B1 True leaves every text box
            ' unchanged.
            If B2 = True Then
                ' Only type, name and lambda are copied. For example, with B3 True, TB_ep_3 keeps
                ' whatever text it already had while the other three boxes of row 3 take the
                ' values from Liste_Sol_Interm(24).
                TB_typecomp_2.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(24).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(24).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(24).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(24).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(24).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(24).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(24).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Sol_Interm(24).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(24).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(24).lambda
            End If
        End If
        ' Set unconditionally, even when no category flag was True on entry.
        Dispo = True
        ' All five category flags are cleared together, whichever branch ran. Until code sets one
        ' of them to True again, a further click only hides BT_retour, calls effacerButtons_10 and
        ' sets Dispo, without touching any text box.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub

End Class
