' Handles a click on Button_28 by copying the four fields of entry 18 from one of four material
' lists into one of nine rows of text boxes. The ParementSelec, DalleSelec, IsoSelec and
' RevetSelec flags choose the list. The first true flag among B1 to B9 chooses the row, so both
' kinds of flag must be set before the click for anything to be copied. Each row has four boxes,
' filled from TypeMat, Nom, Epbase and lambda, and every branch reads these same four properties.
' After copying, the handler sets Dispo and clears all four list flags but leaves the row flags as
' they were, so a second click with no new list choice copies nothing.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


#Region "Onglet Parement"

#End Region

#Region "Onglet Dalle"
#End Region

#Region "Onglet Iso"
#End Region

#Region "Onglet Revet"
#End Region

    ''' <summary>
    ''' Only index 18 is read from whichever list is chosen, so that list must hold an element at
    ''' index 18 whenever its flag is true at click time. The other entries are never touched here,
    ''' and neither are the boxes of the rows that are not chosen.
    ''' </summary>
    Private Sub Button_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_28.Click
        ' Runs before any text box is written, so the copy below always comes after whatever this
        ' call does and cannot be undone by it within this click.
        effacerButtons_10()
        ' BT_retour is hidden on every click, including one where no list flag is set and nothing
        ' is copied.
        BT_retour.Visible = False
        ' The four list blocks are separate If statements, not one ElseIf chain. If more than one
        ' list flag were true, each matching block would run in turn on the same row, and each
        ' later block would overwrite the earlier one's four boxes.
        If ParementSelec = True Then
            ' The ElseIf chain stops at the first true row flag, tested from B1 up to B9. For
            ' example, with B3 and B7 both true only row 3 is filled, and with none true this
            ' block writes nothing at all.
            If B1 = True Then
                ' TB_typecomp receives TypeMat and TB_typemat receives Nom, so the box names and
                ' property names cross over. The same crossing is repeated in all thirty-six
                ' branches, and a new row has to follow it to match the others.
                Me.TB_typecomp_1.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Parement_Interm(18).Nom
                ' Epbase and lambda are assigned straight to Text with no explicit formatting, so
                ' each box shows the text form of whatever value the list entry holds.
                Me.TB_ep_1.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_2.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_3.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_4.Text = Me.Liste_Parement_Interm(18).Epbase
                ' Each row number pairs the flag with the box suffix, B4 with the _4 boxes and so
                ' on, and every one of the four blocks keeps that pairing.
                Me.TB_lambda_4.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_5.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_6.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_7.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_8.Text = Me.Liste_Parement_Interm(18).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Parement_Interm(18).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Parement_Interm(18).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Parement_Interm(18).Nom
                Me.TB_ep_9.Text = Me.Liste_Parement_Interm(18).Epbase
                ' Row 9 is the last branch, so a row flag beyond B9 would be ignored by every
                ' block in this handler.
                Me.TB_lambda_9.Text = Me.Liste_Parement_Interm(18).lambda
            End If
        End If
        ' Same nine-row mapping as the Parement block, reading Liste_Dalle_Interm(18) instead. A
        ' change to the boxes of one row has to be made in all four blocks to keep them in step.
        If DalleSelec = True Then
            If B1 = True Then
                ' Reads the Dalle list's element at index 18, the same position used by the other
                ' three lists, so every list must keep an element at that index.
                Me.TB_typecomp_1.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_1.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_2.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_3.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_4.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_5.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_6.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_7.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_8.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Dalle_Interm(18).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Dalle_Interm(18).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Dalle_Interm(18).Nom
                Me.TB_ep_9.Text = Me.Liste_Dalle_Interm(18).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Dalle_Interm(18).lambda
            End If
        End If
        ' Iso block, again the same pattern but reading Liste_Iso_Interm(18). It runs after the
        ' Dalle block, so it writes over Dalle's values in the chosen row when both flags are
        ' true.
        If IsoSelec = True Then
            If B1 = True Then
                ' Writes the same four boxes of row 1 that the Parement and Dalle blocks write, so
                ' the text of the row is whatever the last block that ran put there.
                Me.TB_typecomp_1.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_1.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_2.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_3.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_4.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_5.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_6.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_7.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_8.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Iso_Interm(18).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Iso_Interm(18).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Iso_Interm(18).Nom
                Me.TB_ep_9.Text = Me.Liste_Iso_Interm(18).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Iso_Interm(18).lambda
            End If
        End If
        ' Revet is tested last, so when it and any other list flag are both true, the Revet values
        ' are the ones left in the row. For example, with IsoSelec and RevetSelec true and B2 set,
        ' row 2 ends up showing Liste_Revet_Interm(18).
        If RevetSelec = True Then
            If B1 = True Then
                ' As in the other blocks, only the four Text properties of the chosen row change,
                ' and no other control is touched here.
                Me.TB_typecomp_1.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_1.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_1.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_1.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B2 = True Then
                Me.TB_typecomp_2.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_2.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_2.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_2.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B3 = True Then
                Me.TB_typecomp_3.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_3.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_3.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_3.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B4 = True Then
                Me.TB_typecomp_4.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_4.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_4.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_4.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B5 = True Then
                Me.TB_typecomp_5.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_5.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_5.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_5.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B6 = True Then
                Me.TB_typecomp_6.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_6.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_6.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_6.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B7 = True Then
                Me.TB_typecomp_7.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_7.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_7.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_7.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B8 = True Then
                Me.TB_typecomp_8.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_8.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_8.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_8.Text = Me.Liste_Revet_Interm(18).lambda
            ElseIf B9 = True Then
                Me.TB_typecomp_9.Text = Me.Liste_Revet_Interm(18).TypeMat
                Me.TB_typemat_9.Text = Me.Liste_Revet_Interm(18).Nom
                Me.TB_ep_9.Text = Me.Liste_Revet_Interm(18).Epbase
                Me.TB_lambda_9.Text = Me.Liste_Revet_Interm(18).lambda
            End If
        End If
        ' Dispo is set to True on every click, whether or not any list flag was true and whether
        ' or not a row was filled.
        Dispo = True
        ' Clearing all four list flags means a single list choice yields at most one copy. The B1
        ' to B9 flags are not reset here, so the same row stays chosen for the next click once a
        ' list flag is set again.
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        ' RevetSelec is cleared last together with the others, so after this line every list block
        ' above is skipped until one of the four flags becomes true again.
        RevetSelec = False
    End Sub

End Class
