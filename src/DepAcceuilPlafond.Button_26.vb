' Handles a click on Button_26 by copying one material record, the entry at index 16 of an
' intermediate list, into one of nine rows of text boxes on the form. Four category flags
' (ParementSelec, DalleSelec, IsoSelec, RevetSelec) pick the source list, and nine row flags, B1
' to B9, pick the target row; all of these flags must be set before the click for anything to be
' copied. Each row has four boxes, filled from the record's TypeMat, Nom, Epbase and lambda. After
' copying, the handler sets Dispo and clears the four category flags, so a later click copies
' nothing until a category is chosen again.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

#Region "Récupérer Matériau"

    ''' <summary>
    ''' The four category blocks below are separate If statements, not an ElseIf chain. If more than
    ''' one category flag is True, they all run in the order Parement, Dalle, Iso, Revet against the
    ''' same target row, and the last one to run decides what the boxes show. Neither sender nor e
    ''' is read.
    ''' </summary>
    Private Sub Button_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_26.Click
        ' effacerButtons_10 runs before any text box is written, so its effects come first on
        ' every click, even when no flag is set and nothing is copied.
        effacerButtons_10()
        ' BT_retour is hidden unconditionally, including when every category flag is False and no
        ' record is copied.
        BT_retour.Visible = False
        'Recupération de l'element graphique sur lequel on a cliqué puis remplacement des informations formule(typecomp)/nom matériau/typemat par celui choisi dans la base de données.
        If ParementSelec Then
            ' Within a category, only the first True flag in the order B1 to B9 is used. For
            ' example, with B2 and B5 both True, only row 2 is filled and row 5 is untouched. If
            ' none is True, no box changes, but the category flags are still cleared at the end.
            ' The index is 16 for every row, so the list must hold at least 17 entries (indices 0
            ' to 16) whenever a category flag is set.
            If B1 Then
                ' TypeMat goes into the typecomp box and Nom into the typemat box. The box names
                ' do not mirror the member names, so keep this pairing when editing any of the 36
                ' rows of assignments.
                TB_typecomp_1.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_1.Text = Me.Liste_Parement_Interm(16).Nom
                ' Epbase and lambda are assigned straight to Text. If these members are numeric,
                ' the assignment relies on Visual Basic's implicit conversion to String, which
                ' formats with the current culture (for example, a decimal comma under a French
                ' culture). Code that parses these boxes back must use the same culture.
                TB_ep_1.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_1.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_2.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_2.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_2.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_3.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_3.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_3.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_4.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_4.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_4.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_5.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_5.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_5.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_6.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_6.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_6.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_7.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_7.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_7.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_8.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_8.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_8.Text = Me.Liste_Parement_Interm(16).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Me.Liste_Parement_Interm(16).TypeMat
                TB_typemat_9.Text = Me.Liste_Parement_Interm(16).Nom
                TB_ep_9.Text = Me.Liste_Parement_Interm(16).Epbase
                TB_lambda_9.Text = Me.Liste_Parement_Interm(16).lambda
            End If
        End If
        ' The Dalle block follows the same pattern with Liste_Dalle_Interm. It runs even if the
        ' Parement block already filled a row, and overwrites that row when the same B flag is the
        ' first True one.
        If DalleSelec Then
            If B1 Then
                ' As above, the record's TypeMat fills the typecomp box and Nom fills the typemat
                ' box.
                TB_typecomp_1.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_1.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_1.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_1.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_2.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_2.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_2.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_3.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_3.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_3.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_4.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_4.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_4.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_5.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_5.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_5.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_6.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_6.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_6.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_7.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_7.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_7.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_8.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_8.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_8.Text = Me.Liste_Dalle_Interm(16).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Me.Liste_Dalle_Interm(16).TypeMat
                TB_typemat_9.Text = Me.Liste_Dalle_Interm(16).Nom
                TB_ep_9.Text = Me.Liste_Dalle_Interm(16).Epbase
                TB_lambda_9.Text = Me.Liste_Dalle_Interm(16).lambda
            End If
        End If
        ' The Iso block reads Liste_Iso_Interm at index 16. Because it comes after the Parement
        ' and Dalle blocks, its values replace theirs when both categories are flagged.
        If IsoSelec Then
            If B1 Then
                TB_typecomp_1.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_1.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_1.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_1.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_2.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_2.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_2.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_3.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_3.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_3.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_4.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_4.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_4.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_5.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_5.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_5.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_6.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_6.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_6.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_7.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_7.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_7.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_8.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_8.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_8.Text = Me.Liste_Iso_Interm(16).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Me.Liste_Iso_Interm(16).TypeMat
                TB_typemat_9.Text = Me.Liste_Iso_Interm(16).Nom
                TB_ep_9.Text = Me.Liste_Iso_Interm(16).Epbase
                TB_lambda_9.Text = Me.Liste_Iso_Interm(16).lambda
            End If
        End If
        ' The Revet block is the last to run, so when RevetSelec is True together with another
        ' category flag, the Revet record is what remains in the target row.
        If RevetSelec Then
            If B1 Then
                TB_typecomp_1.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_1.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_1.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_1.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_2.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_2.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_2.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_3.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_3.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_3.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_4.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_4.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_4.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_5.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_5.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_5.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_6.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_6.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_6.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_7.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_7.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_7.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_8.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_8.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_8.Text = Me.Liste_Revet_Interm(16).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Me.Liste_Revet_Interm(16).TypeMat
                TB_typemat_9.Text = Me.Liste_Revet_Interm(16).Nom
                TB_ep_9.Text = Me.Liste_Revet_Interm(16).Epbase
                TB_lambda_9.Text = Me.Liste_Revet_Interm(16).lambda
            End If
        End If
        ' Dispo is set True on every click, whether or not a record was actually copied.
        Dispo = True
        ' Clearing all four category flags means a second click without a new selection copies
        ' nothing. The row flags B1 to B9 are not reset here, so they keep pointing at the same
        ' row until something else changes them.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub
#End Region

End Class
