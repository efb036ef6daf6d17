' Handles the Button_10 click by copying the first entry of one of five material lists into one
' row of text boxes on the form, then clearing the selection state. Two groups of Boolean flags
' held by the class drive the choice: a category flag (ChapeSelec, DalleSelec, IsoSelec,
' RevetSelec or SolSelec) picks the source list, and a row flag, B1 to B9, picks which TB_..._n
' boxes receive the values. These flags must be set before the click. Afterwards every category
' flag is false and Dispo is true, so each click uses up one category selection.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both If/ElseIf chains stop at the first true flag, so this handler writes at most one row
    ''' per click. Categories are tested in the order Chape, Dalle, Iso, Revet, Sol, and rows from
    ''' B1 upward. If two flags in a group are true at once, only the earlier one counts. For
    ''' example, ChapeSelec and IsoSelec both true with B3 true fills row 3 from the Chape list, and
    ''' B2 and B5 both true fills only row 2.
    ''' </summary>
    Private Sub Button_10_Click(sender As System.Object, e As System.EventArgs) Handles Button_10.Click
        ' effacerButtons_10 runs before any field is written, so anything it changes on the form
        ' happens ahead of the row being filled.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not a branch below finds a matching flag.
        BT_retour.Visible = False
        ' The Chape branch fills rows 1 to 8. Each row gets the same four values in the same
        ' order: TypeMat, Nom, Epbase and lambda.
        If ChapeSelec = True Then
            If B1 = True Then
                ' Only index 0 is read, so the list must hold an entry at index 0 whenever this
                ' branch can run. Later entries never reach the form from this handler.
                TB_typecomp_1.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(0).Nom
                ' Text is a String, so any Epbase or lambda value that is not already text is
                ' converted by Visual Basic's implicit conversion. No explicit formatting is
                ' applied.
                TB_ep_1.Text = Liste_Chape_Interm(0).Epbase
                ' After this row is written, the remaining ElseIf tests are skipped, so the other
                ' seven rows keep their current contents.
                TB_lambda_1.Text = Liste_Chape_Interm(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(0).Nom
                TB_ep_2.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(0).Nom
                TB_ep_3.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(0).Nom
                TB_ep_4.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(0).Nom
                TB_ep_5.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(0).Nom
                TB_ep_6.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(0).Nom
                TB_ep_7.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(0).Nom
                TB_ep_8.Text = Liste_Chape_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(0).lambda
            End If
        ElseIf DalleSelec = True Then
            ' The Dalle branch uses the same row mapping as the Chape branch, taking its values
            ' from Liste_Dalle_Interm(0). It is reached only when ChapeSelec is false.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(0).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(0).lambda
            End If
        ElseIf IsoSelec = True Then
            ' The Iso branch copies Liste_Iso_Interm(0) into the chosen row. It is reached only
            ' when both ChapeSelec and DalleSelec are false.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(0).Nom
                TB_ep_1.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(0).Nom
                TB_ep_2.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(0).Nom
                TB_ep_3.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(0).Nom
                TB_ep_4.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(0).Nom
                TB_ep_5.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(0).Nom
                TB_ep_6.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(0).Nom
                TB_ep_7.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(0).Nom
                TB_ep_8.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(0).lambda
            End If
        ElseIf RevetSelec = True Then
            ' The Revet branch copies Liste_Revet_Interm(0). It is reached only when the Chape,
            ' Dalle and Iso flags are all false, which makes it the last of the four branches with
            ' identical layouts.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(0).Nom
                TB_ep_1.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(0).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(0).Nom
                TB_ep_2.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(0).Nom
                TB_ep_3.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(0).Nom
                TB_ep_4.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(0).Nom
                TB_ep_5.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(0).Nom
                TB_ep_6.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(0).Nom
                TB_ep_7.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(0).Nom
                TB_ep_8.Text = Liste_Revet_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(0).lambda
            End If
        ElseIf SolSelec = True Then
            ' The Sol branch differs from the other four in three ways. It has no B1 case, so with
            ' SolSelec true and only B1 true nothing is written. It reaches up to row 9. It writes
            ' only three values and leaves out Epbase, so the TB_ep box of the target row keeps
            ' whatever it held before.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(0).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(0).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(0).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(0).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(0).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(0).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(0).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Sol_Interm(0).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(0).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(0).lambda
            End If
        End If
        ' Dispo is set to true on every click, including when no category or row flag matched and
        ' nothing was copied.
        Dispo = True
        ' All five category flags are cleared after the copy. As a result, the next click copies
        ' nothing unless a category flag has been set true again by then. The lines here do not
        ' reset B1 to B9.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub
End Class
