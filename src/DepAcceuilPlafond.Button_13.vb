' Copies one entry, the element at index 3 of an intermediate list, into one of nine rows of text
' boxes when Button_13 is clicked. The flags ParementSelec, DalleSelec, IsoSelec and RevetSelec
' decide which list is read. The flags B1 to B9 decide which row is written. All of these flags
' are shared fields of the partial class and must be set before the click. Each row receives four
' values from the entry: TypeMat, Nom, Epbase and lambda. After copying, the handler sets Dispo
' and clears the four list flags, so a later click writes nothing until a list is flagged again.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The steps run in a fixed order: clear and hide controls, then copy, then reset flags. The
    ''' four list checks are separate If blocks rather than ElseIf, so if two list flags are set at
    ''' once, both blocks write to the same row and the later one wins. For example, with
    ''' ParementSelec and IsoSelec both True and B2 True, row 2 ends up showing the values from
    ''' Liste_Iso_Interm(3).
    ''' </summary>
    Private Sub Button_13_Click(sender As Object, e As EventArgs) Handles Button_13.Click
        ' effacerButtons_10 is called before any text box is written, so whatever it changes
        ' happens before the copy and cannot undo it.
        effacerButtons_10()
        ' The return button is hidden as part of every click, whether or not any row is filled in
        ' below.
        BT_retour.Visible = False
        ' When ParementSelec is False this whole block is skipped, and the row text boxes keep
        ' whatever they held.
        If ParementSelec Then
            ' The row flags form an ElseIf chain, so only the first True flag from B1 to B9 is
            ' used. If B3 and B7 are both True, only row 3 changes; if none is True, no row is
            ' written at all. The same chain is repeated in each of the four list blocks, so
            ' adding a row means editing all four.
            If B1 Then
                ' Index 3 is fixed for this button. The list must hold an element at that index,
                ' or the access fails at run time before any text box of this row changes.
                TB_typecomp_1.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(3).Nom
                ' If Epbase is a floating-point number, CStr formats it with the current culture.
                ' Under a culture that uses a comma as decimal separator, 0.2 appears as "0,2", so
                ' code that reads these boxes back must parse them with the same culture.
                TB_ep_1.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_1.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(3).Nom
                TB_ep_2.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_2.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(3).Nom
                TB_ep_3.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_3.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(3).Nom
                TB_ep_4.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_4.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(3).Nom
                TB_ep_5.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_5.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(3).Nom
                TB_ep_6.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_6.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(3).Nom
                TB_ep_7.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_7.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(3).Nom
                TB_ep_8.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_8.Text = CStr(Liste_Parement_Interm(3).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Parement_Interm(3).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(3).Nom
                TB_ep_9.Text = CStr(Liste_Parement_Interm(3).Epbase)
                TB_lambda_9.Text = CStr(Liste_Parement_Interm(3).lambda)
            End If
        End If
        ' Same row selection as the block above, but reading Liste_Dalle_Interm. Because it runs
        ' after the Parement block, it overwrites that row when both flags are True.
        If DalleSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_1.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_1.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_2.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_2.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_3.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_3.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_4.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_4.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_5.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_5.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_6.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_6.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_7.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_7.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_8.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_8.Text = CStr(Liste_Dalle_Interm(3).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_9.Text = CStr(Liste_Dalle_Interm(3).Epbase)
                TB_lambda_9.Text = CStr(Liste_Dalle_Interm(3).lambda)
            End If
        End If
        ' Reads the entry from Liste_Iso_Interm. It again replaces anything the two earlier blocks
        ' wrote to the same row, since the row is chosen by the same B flags.
        If IsoSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(3).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(3).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(3).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(3).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(3).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(3).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(3).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(3).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(3).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(3).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(3).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(3).lambda)
            End If
        End If
        ' Last list checked, so when several list flags are True, this block's values are the ones
        ' left on screen.
        If RevetSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(3).Nom
                TB_ep_1.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_1.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(3).Nom
                TB_ep_2.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_2.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(3).Nom
                TB_ep_3.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_3.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(3).Nom
                TB_ep_4.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_4.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(3).Nom
                TB_ep_5.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_5.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(3).Nom
                TB_ep_6.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_6.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(3).Nom
                TB_ep_7.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_7.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(3).Nom
                TB_ep_8.Text = CStr(Liste_Revet_Interm(3).Epbase)
                TB_lambda_8.Text = CStr(Liste_Revet_Interm(3).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(3).Nom
                TB_ep_9.Text = CStr(Liste_Revet_Interm(3).Epbase)
                ' The lambda value goes through the same culture-dependent CStr conversion as the
                ' thickness fields, so the same parsing rule applies when reading it back.
                TB_lambda_9.Text = CStr(Liste_Revet_Interm(3).lambda)
            End If
        End If
        ' Dispo becomes True even when nothing was written, for instance when no list flag or no
        ' row flag was set before the click.
        Dispo = True
        ' Clearing the list flags ends this selection. B1 to B9 are not reset here, so the row
        ' choice carries over to the next click unless other code changes it.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub

End Class
