Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies catalogue entry 7 of the selected category into one layer row. When no category flag
    ''' or no row flag is true it writes no text box, but the back button is still hidden and the
    ''' flags are still reset.
    ''' </summary>
    Private Sub Button_17_Click(sender As System.Object, e As System.EventArgs) Handles Button_17.Click


        ' effacerButtons_10 is called before any flag is read. It therefore runs on every click,
        ' whatever the category and row flags hold, even on a click that writes no text box.
        effacerButtons_10()
        ' Hiding the back button does not depend on any flag and comes before the category checks.
        ' After any click of this button it stays hidden until other code shows it again.
        BT_retour.Visible = False
        ' Parement is the first of four independent category blocks. When it is the only category
        ' flag set, it is the only block that writes, and the row it fills is the one picked by
        ' the B flags.
        If ParementSelec Then
            ' The row is picked by the first true flag in B1 to B9 order, so with B2 and B5 both
            ' set only row 2 is filled, and with none set no text box changes. The same chain
            ' repeats in every category block below.
            If B1 Then
                ' Every block reads position 7 of its list, so each of the four lists must hold an
                ' entry there before this button is clicked. TB_typecomp receives TypeMat and
                ' TB_typemat receives Nom, so the box names and the field names do not line up.
                TB_typecomp_1.Text = Liste_Parement_Interm(7).TypeMat
                ' Each branch fills the four boxes of one row from the same list entry. Epbase and
                ' lambda are put into Text as they are, with no formatting or range check here, so
                ' the row shows exactly what the entry holds.
                TB_typemat_1.Text = Liste_Parement_Interm(7).Nom
                TB_ep_1.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(7).lambda
            ElseIf B2 Then
                ' This branch is reached only when B1 is false and B2 is true. The digit in each
                ' box name matches the flag tested, so B2 writes the _2 boxes and leaves the boxes
                ' of rows 1 and 3 to 9 as they were.
                TB_typecomp_2.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(7).Nom
                TB_ep_2.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(7).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(7).Nom
                TB_ep_3.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(7).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(7).Nom
                TB_ep_4.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(7).lambda
            ElseIf B5 Then
                ' With B1 to B4 false and B5 true, row 5 receives the Parement entry. This handler
                ' writes no other row's boxes, so any content they already show is kept.
                TB_typecomp_5.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(7).Nom
                TB_ep_5.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(7).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(7).Nom
                TB_ep_6.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(7).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(7).Nom
                TB_ep_7.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(7).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(7).Nom
                TB_ep_8.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(7).lambda
            ElseIf B9 Then
                ' B9 is the last test, so row 9 is filled only when B1 through B8 are all false.
                ' If all nine flags are false, the Parement block ends without changing anything.
                TB_typecomp_9.Text = Liste_Parement_Interm(7).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(7).Nom
                TB_ep_9.Text = Liste_Parement_Interm(7).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(7).lambda
            End If
        End If

        ' Example: with ParementSelec and DalleSelec both true and B4 set, TB_typecomp_4 is first
        ' set to Liste_Parement_Interm(7).TypeMat. It is then overwritten with
        ' Liste_Dalle_Interm(7).TypeMat, so row 4 ends up showing the Dalle entry.
        If DalleSelec Then
            If B1 Then
                ' Row selection works as in the Parement block, because every category reads the
                ' same B1 to B9 flags. The category only changes which list supplies entry 7.
                TB_typecomp_1.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B7 Then
                ' With DalleSelec set and B1 to B6 false, B7 routes the Dalle entry into row 7.
                ' That is the same row a Parement or Iso block would fill on this click.
                TB_typecomp_7.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(7).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(7).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(7).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(7).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(7).lambda
            End If
        End If

        ' When IsoSelec is true and RevetSelec is false, whatever Parement or Dalle wrote to the
        ' chosen row is replaced here. Other rows are untouched, since every block targets the
        ' same single row.
        If IsoSelec Then
            If B1 Then
                ' Every list entry used in this handler must expose TypeMat, Nom, Epbase and
                ' lambda, because all four category blocks read these same four members.
                TB_typecomp_1.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(7).Nom
                TB_ep_1.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(7).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(7).Nom
                TB_ep_2.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(7).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(7).Nom
                TB_ep_3.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(7).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(7).Nom
                TB_ep_4.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(7).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(7).Nom
                TB_ep_5.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(7).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(7).Nom
                TB_ep_6.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(7).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(7).Nom
                TB_ep_7.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(7).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(7).Nom
                TB_ep_8.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(7).lambda
            ElseIf B9 Then
                ' Row 9 of the Iso chain is written only when B1 to B8 are all false, exactly as
                ' in the other three chains.
                TB_typecomp_9.Text = Liste_Iso_Interm(7).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(7).Nom
                TB_ep_9.Text = Liste_Iso_Interm(7).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(7).lambda
            End If
        End If

        ' This block is a separate If, not ElseIf, so when several category flags are true every
        ' matching block runs and the last one wins: Revet over Iso over Dalle over Parement.
        If RevetSelec Then
            ' All four blocks share the B flags, so Revet can only overwrite the row that earlier
            ' blocks wrote on this click, never a different one.
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(7).Nom
                TB_ep_1.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(7).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(7).Nom
                TB_ep_2.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(7).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(7).Nom
                TB_ep_3.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(7).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(7).Nom
                TB_ep_4.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(7).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(7).Nom
                TB_ep_5.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(7).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(7).Nom
                TB_ep_6.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(7).lambda
            ElseIf B7 Then
                ' When RevetSelec is the only category flag and B7 is the first true row flag,
                ' TB_typecomp_7 through TB_lambda_7 are filled from Liste_Revet_Interm(7) and
                ' nothing else is written.
                TB_typecomp_7.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(7).Nom
                TB_ep_7.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(7).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(7).Nom
                TB_ep_8.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(7).lambda
            ElseIf B9 Then
                ' This is the last text assignment in the handler. After it, only flag state
                ' changes.
                TB_typecomp_9.Text = Liste_Revet_Interm(7).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(7).Nom
                TB_ep_9.Text = Liste_Revet_Interm(7).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(7).lambda
            End If
        End If

        ' Only the category flags are cleared here. B1 to B9 keep their values, so the next click
        ' still targets the same row unless they are reset elsewhere.
        Dispo = True
        ' Once all four category flags are false, a further click before a category is chosen
        ' again skips every block and writes no text box. effacerButtons_10 and the back-button
        ' hide still run on that click.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        ' RevetSelec is cleared with the others even when its block did the writing, so each
        ' category choice applies to a single click of this button.
        RevetSelec = False
    End Sub

End Class
