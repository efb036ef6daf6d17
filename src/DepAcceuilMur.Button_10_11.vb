Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three lists are read by position: Button_10 takes entry 0 and Button_11 takes entry 1 of
    ''' the list matching the selected category. They must be filled before a pick. A list that is
    ''' Nothing raises NullReferenceException, and one that is too short raises
    ''' ArgumentOutOfRangeException.
    ''' </summary>

    ''' <summary>
    ''' Copies list entry 0 of the selected category into the four boxes of the selected layer, then
    ''' clears the category flags.
    ''' </summary>
    Private Sub Button_10_Click(sender As Object, e As EventArgs) Handles Button_10.Click
        ' These two steps run before any list access. If the indexing below throws,
        ' effacerButtons_10 has already run and BT_retour is already hidden, while Dispo and the
        ' category flags keep their old values because the reset at the end is skipped.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whether or not any branch below writes. Nothing in
        ' these two handlers shows it again.
        BT_retour.Visible = False
        ' With no category flag set, no branch runs and no box changes, but Dispo is still set
        ' True below.
        If IsoSelec Then
            ' The layer flags are tested from B1 to B9, and only the first True one is served:
            ' with B2 and B5 both True, only the _2 boxes change. With all nine False the
            ' insulation list is never read, so even an empty Liste_Iso_Interm does not throw
            ' here.
            If B1 Then
                ' Requires Liste_Iso_Interm to hold at least one entry. The pairing is crossed by
                ' name: TB_typecomp receives TypeMat and TB_typemat receives Nom. Keep it the same
                ' in every branch and handler so all layers read alike.
                TB_typecomp_1.Text = Liste_Iso_Interm(0).TypeMat
                ' TB_Rcomp_1 is not written by this handler, so the resistance box keeps its
                ' earlier text. Dép_Mur_Feuille_Calcul shows whatever it holds when that sheet
                ' loads.
                TB_typemat_1.Text = Liste_Iso_Interm(0).Nom
                ' Epbase and lambda go straight into Text, so the box shows whatever their
                ' conversion to String gives.
                TB_ep_1.Text = Liste_Iso_Interm(0).Epbase
                ' Dép_Mur_Feuille_Calcul finds these boxes by joining the prefix and the layer
                ' number, as in "TB_lambda_" & i. Renaming any of them breaks that lookup.
                TB_lambda_1.Text = Liste_Iso_Interm(0).lambda
            ElseIf B2 Then
                ' Reached only when B1 is False. Each later branch likewise needs every
                ' lower-numbered layer flag to be False.
                TB_typecomp_2.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(0).Nom
                ' Overwrites whatever thickness TB_ep_2 held before. Neither handler keeps the
                ' earlier text, so a wrong pick is undone only by another pick or by editing the
                ' box.
                TB_ep_2.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(0).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(0).Nom
                TB_ep_3.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(0).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(0).Nom
                TB_ep_4.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(0).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(0).Nom
                TB_ep_5.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(0).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(0).Nom
                TB_ep_6.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(0).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(0).Nom
                TB_ep_7.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(0).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(0).Nom
                TB_ep_8.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(0).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(0).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(0).Nom
                TB_ep_9.Text = Liste_Iso_Interm(0).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(0).lambda

            End If
        ElseIf StrucPortSelec Then
            ' Same layer order and box pairing as the insulation branch, but reading
            ' Liste_StrucPort_Interm, which needs at least one entry.
            If B1 Then
                ' Reached only when IsoSelec is False. If IsoSelec and StrucPortSelec were both
                ' True, the insulation list would be used and this list would not be read at all.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(0).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(0).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(0).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(0).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(0).lambda
            End If
        ElseIf HabillageSelec Then

            ' Same again for cladding, reading Liste_Habillage_Interm. Only reached when IsoSelec
            ' and StrucPortSelec are both False.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B4 Then
                ' For example, with HabillageSelec and B4 True, entry 0 of the cladding list goes
                ' into the four _4 boxes. The boxes of layers 1 to 3 and 5 to 9 stay untouched.
                TB_typecomp_4.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(0).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(0).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(0).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(0).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(0).Epbase
                ' Whether or not a layer flag matched, control then falls through to the reset
                ' below.
                TB_lambda_9.Text = Liste_Habillage_Interm(0).lambda
            End If
        End If

        ' Reached only when no indexing above threw. Because the category flags are cleared, a
        ' second click on a material button writes nothing until a category is chosen again. B1 to
        ' B9 are left as they are.
        Dispo = True
        ' All three category flags are cleared, not only the one that was served. A second flag
        ' that was True alongside the winner, such as StrucPortSelec while IsoSelec won, is lost
        ' too.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

    End Sub

    ''' <summary>
    ''' Same as Button_10 but reads entry 1, the second material of each list, so every list used
    ''' here needs at least two entries.
    ''' </summary>
    Private Sub Button_11_Click(sender As Object, e As EventArgs) Handles Button_11.Click
        ' The same opening as Button_10. The clear and the hide stay done even when entry 1 turns
        ' out to be missing.
        effacerButtons_10()
        BT_retour.Visible = False
        ' For example, with IsoSelec and B3 True and a three-entry Liste_Iso_Interm, entry 1 goes
        ' into the _3 boxes. Entries 0 and 2 are not read.
        If IsoSelec Then
            ' With a one-entry list, Button_10 succeeds on the same flags while this handler
            ' throws. Whether a pick works depends on the list length as well as on the flags.
            If B1 Then
                ' With a one-entry list this line throws before any box changes.
                TB_typecomp_1.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(1).Nom
                TB_ep_1.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(1).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(1).Nom
                TB_ep_2.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(1).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(1).Nom
                TB_ep_3.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(1).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(1).Nom
                TB_ep_4.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(1).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(1).Nom
                TB_ep_5.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(1).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(1).Nom
                TB_ep_6.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(1).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(1).Nom
                TB_ep_7.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(1).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(1).Nom
                TB_ep_8.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(1).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(1).Nom
                TB_ep_9.Text = Liste_Iso_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(1).lambda

            End If
        ElseIf StrucPortSelec Then
            ' Needs Liste_StrucPort_Interm to hold at least two entries.
            If B1 Then
                ' A two-entry structure list serves both handlers: Button_10 reads entry 0 and
                ' Button_11 reads entry 1. An entry at index 2 is read by neither.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B2 Then
                ' Like every branch here, this writes four boxes of a single layer. A click never
                ' fills more than one layer.
                TB_typecomp_2.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(1).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(1).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(1).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(1).lambda
            End If
        ElseIf HabillageSelec Then

            ' Needs Liste_Habillage_Interm to hold at least two entries.
            If B1 Then
                ' Cladding entry 1 reaches the _1 boxes only when B1 is True. B1 takes priority
                ' over B2 to B9 here as in the other branches.
                TB_typecomp_1.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(1).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(1).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(1).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(1).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(1).lambda
            End If
        End If

        ' Same reset as in Button_10. It is skipped if an index above threw, which leaves the
        ' category flag set for the next click.
        Dispo = True
        ' B1 to B9 are left set by both handlers. After a category flag is set True again, the
        ' same layer's boxes are targeted unless those flags are changed.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False


    End Sub

End Class
