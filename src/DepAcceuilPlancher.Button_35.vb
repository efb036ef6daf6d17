' Copies one preset material entry into the text boxes of a single layer row when Button_35 is
' clicked, then clears the category selection. The entry is always the one at index 25 of one of
' five intermediate lists. Which list is read depends on the first true flag among ChapeSelec,
' DalleSelec, IsoSelec, RevetSelec and SolSelec, tested in that order. Which row is written
' depends on the first true flag among B1 to B9. A category flag and a row flag must both be set
' before the click for any text box to change, and the handler clears every category flag
' afterwards.
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


#Region "Bouttons de validation et retour"
    ''' <summary>
    ''' Click handler that fills one row's type, name, thickness and conductivity boxes from the
    ''' selected list's entry 25. If no category flag is true, or the true row flag has no branch in
    ''' the chosen category, no text box is written. Dispo and the category flags are still updated
    ''' at the end. If several row flags are true, only the first in the order B1 to B8 (B2 to B9
    ''' for SolSelec) is used.
    ''' </summary>
    Private Sub Button_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_35.Click
        ' Runs on every click, before any flag is tested, so it executes even when nothing gets
        ' copied.
        effacerButtons_10()
        ' The return button is hidden on every click, whichever branch follows.
        BT_retour.Visible = False
        ' The categories form one ElseIf chain, so at most one list is read. If ChapeSelec is true
        ' together with another category flag, ChapeSelec wins. Every branch reads Item(25), so
        ' the selected list must already hold an entry at index 25 when the button is clicked.
        If ChapeSelec = True Then
            ' The row number n of the true B flag picks the TB_*_n boxes. For example, ChapeSelec
            ' = True and B3 = True with B1 and B2 false writes only the _3 boxes.
            If B1 = True Then
                ' The field names cross over: TypeMat goes into the typecomp box and Nom goes into
                ' the typemat box. The other branches use the same mapping, so a change here must
                ' be repeated in all of them.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm.Item(25).Nom
                ' Epbase and lambda are assigned straight to Text. If they are numeric, the text
                ' comes from Visual Basic's implicit conversion under the current culture, so a
                ' decimal may show with a comma separator.
                TB_ep_1.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B4 = True Then
                ' This branch follows the same four-field pattern as rows 1 to 3. Only the control
                ' suffix changes, so each row keeps its own copy of the values.
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Chape_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm.Item(25).lambda
            End If

        ElseIf DalleSelec = True Then
            If B1 = True Then
                ' The same crossed mapping applies here: TypeMat fills typecomp and Nom fills
                ' typemat, read from the slab list's entry 25.
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(25).lambda
            End If

        ElseIf IsoSelec = True Then
            If B1 = True Then
                ' Entry 25 of Liste_Iso_Interm supplies all four values for row 1 when B1 is the
                ' first true row flag.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm.Item(25).lambda
            End If

        ElseIf RevetSelec = True Then
            If B1 = True Then
                ' Entry 25 of Liste_Revet_Interm supplies row 1's type, name, thickness and
                ' conductivity.
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(25).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(25).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm.Item(25).lambda
            End If

        ElseIf SolSelec = True Then
            ' Only three fields are copied here: type, name and conductivity. For example,
            ' SolSelec = True with B2 = True leaves TB_ep_2 unchanged.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_2.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_3.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_4.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_5.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_6.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_7.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_8.Text = Liste_Sol_Interm.Item(25).lambda
            ElseIf B9 = True Then
                ' Row 9 receives entry 25's type, name and lambda, like the other sol rows.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(25).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(25).Nom
                TB_lambda_9.Text = Liste_Sol_Interm.Item(25).lambda
            End If

        End If

        ' Dispo is set to True even when no branch matched and nothing was copied.
        Dispo = True
        ' The category flags are reset only after the copy, because clearing them first would make
        ' every branch fall through. The B1 to B9 flags are not cleared here, so the row choice
        ' carries over to the next click. A later click copies nothing until a category flag is
        ' set again.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub

#End Region
End Class
