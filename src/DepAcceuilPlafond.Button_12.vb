' Copies one material entry into one of nine rows of text boxes when Button_12 is clicked. The
' source list is chosen by four category flags (ParementSelec, DalleSelec, IsoSelec, RevetSelec)
' and the target row by the first true flag among B1 to B9. The handler only reads these flags and
' the four Liste_*_Interm lists, which are filled and set outside this handler before the click.
' It always reads index 2 of the chosen list. After copying, it clears all four category flags and
' sets Dispo, so each category choice fills a row only once.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four category blocks are separate If statements, not an ElseIf chain, so several can run
    ''' in one click. They run in the order Parement, Dalle, Iso, Revet, and the last true one wins.
    ''' For example, if DalleSelec and IsoSelec are both true and B3 is true, row 3 is first filled
    ''' from Liste_Dalle_Interm(2) and then overwritten by Liste_Iso_Interm(2).
    ''' </summary>
    Private Sub Button_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_12.Click
        ' Runs before any row is written and whatever the flags hold, so its effect on the form
        ' happens even when this click copies nothing.
        effacerButtons_10()
        ' BT_retour is hidden on every click, including clicks where no category or row flag is
        ' set.
        BT_retour.Visible = False
        ' Inside each category block the row tests form an ElseIf chain, so only one row is
        ' written. If B2 and B5 are both true, only row 2 changes. If no B flag is true, no row
        ' changes, but the flags below are still reset.
        If ParementSelec = True Then
            If B1 = True Then
                ' The index is fixed at 2, so this button always copies the same entry of the
                ' chosen list whatever else the list holds. The list must have an entry at that
                ' index when the click arrives, or the access fails before any flag is reset.
                TB_typecomp_1.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(2).Nom
                ' CStr formats with the current culture. If Epbase is a Double, 0.05 appears as
                ' "0,05" under a culture that uses a comma decimal separator. Code that reads
                ' these boxes back must parse them with the same culture.
                TB_ep_1.Text = CStr(Liste_Parement_Interm(2).Epbase)
                ' The four text boxes of a row are always written together from one list entry, so
                ' a row never mixes fields from two entries within one category block.
                TB_lambda_1.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(2).Nom
                TB_ep_2.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_2.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(2).Nom
                TB_ep_3.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_3.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(2).Nom
                TB_ep_4.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_4.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(2).Nom
                TB_ep_5.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_5.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(2).Nom
                TB_ep_6.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_6.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(2).Nom
                TB_ep_7.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_7.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(2).Nom
                TB_ep_8.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_8.Text = CStr(Liste_Parement_Interm(2).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Parement_Interm(2).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(2).Nom
                TB_ep_9.Text = CStr(Liste_Parement_Interm(2).Epbase)
                TB_lambda_9.Text = CStr(Liste_Parement_Interm(2).lambda)
            End If
        End If
        ' Runs even if the Parement block above already wrote a row. When DalleSelec is also true,
        ' it overwrites the same row because it tests the same B flags.
        If DalleSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_1.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_1.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_2.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_2.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_3.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_3.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_4.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_4.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_5.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_5.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_6.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_6.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_7.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_7.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_8.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_8.Text = CStr(Liste_Dalle_Interm(2).lambda)
            ElseIf B9 = True Then
                ' B9 is the last row test, so if no B flag is true this category writes nothing.
                TB_typecomp_9.Text = Liste_Dalle_Interm(2).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(2).Nom
                TB_ep_9.Text = CStr(Liste_Dalle_Interm(2).Epbase)
                TB_lambda_9.Text = CStr(Liste_Dalle_Interm(2).lambda)
            End If
        End If
        ' Same row selection as the blocks above. If both DalleSelec and IsoSelec are true, this
        ' block overwrites what the Dalle block wrote.
        If IsoSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(2).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(2).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(2).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(2).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(2).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(2).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(2).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(2).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(2).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(2).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(2).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(2).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(2).lambda)
            End If
        End If
        ' Last of the four blocks, so when RevetSelec is true its entry ends up in the row no
        ' matter which other category flags were also set.
        If RevetSelec = True Then
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(2).Nom
                TB_ep_1.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_1.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(2).Nom
                TB_ep_2.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_2.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(2).Nom
                TB_ep_3.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_3.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(2).Nom
                TB_ep_4.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_4.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(2).Nom
                TB_ep_5.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_5.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(2).Nom
                TB_ep_6.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_6.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(2).Nom
                TB_ep_7.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_7.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(2).Nom
                TB_ep_8.Text = CStr(Liste_Revet_Interm(2).Epbase)
                TB_lambda_8.Text = CStr(Liste_Revet_Interm(2).lambda)
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Revet_Interm(2).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(2).Nom
                TB_ep_9.Text = CStr(Liste_Revet_Interm(2).Epbase)
                ' A row filled here stays as it is until a later click targets the same row, since
                ' no row is ever cleared by this handler.
                TB_lambda_9.Text = CStr(Liste_Revet_Interm(2).lambda)
            End If
        End If
        ' Dispo becomes true even when no category or row flag was set and nothing was copied.
        Dispo = True
        ' All four category flags are cleared together, so a second click without a new category
        ' choice copies nothing. B1 to B9 are not cleared here, so the row choice carries over to
        ' the next click unless other code changes it.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        ' Resetting RevetSelec last completes the reset. No category flag survives the click,
        ' which is why two categories can only overlap within a single click and never across
        ' clicks.
        RevetSelec = False
    End Sub

End Class
