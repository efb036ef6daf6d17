Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    '''' click sur une des valeurs qui ne sont pas des numeros
    Private Sub Button_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_32.Click
        ' Copies entry 22 of the chosen catalogue into the first selected layer row.
        ' Button_33_Click does the same with entry 23; the two handlers differ only in that index,
        ' ten below the button number in both. A change to one belongs in the other. This call
        ' comes before anything is read, so it runs even when no catalogue or row is selected and
        ' nothing gets copied.
        effacerButtons_10()
        ' Hidden on every click, whatever follows.
        BT_retour.Visible = False

        ' The catalogue flags are tested in the order insulation, structure, cladding. If more
        ' than one is True, the earliest wins for this click and the others are ignored. With all
        ' three False, no text box changes.
        If IsoSelec Then
            ' The row flags are tested from B1 up to B9, and only the first True one receives the
            ' entry, so at most one row is written per click. With all nine False, no row changes
            ' but Dispo still becomes True.
            If B1 Then
                ' The chosen list must hold an entry at index 22, and Item(22) is looked up again
                ' for each of the four boxes. TB_typecomp takes TypeMat and TB_typemat takes Nom;
                ' the names cross over, and all 54 copies in the two handlers keep this pairing.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(22).TypeMat
                ' The second lookup reads the same entry again rather than a saved copy. Nothing
                ' between the two lines touches the list, so both boxes describe one entry.
                TB_typemat_1.Text = Liste_Iso_Interm.Item(22).Nom
                ' Epbase and lambda go straight into Text. If they are numbers, Visual Basic
                ' converts them with the current culture. For example, a lambda of 0.035 shows as
                ' 0,035 under a French locale, so any code reading these boxes back has to use the
                ' same culture to get 0.035 again.
                TB_ep_1.Text = Liste_Iso_Interm.Item(22).Epbase
                ' Setting Text raises the box's TextChanged event when the new text differs from
                ' the old. Any handler attached to these boxes therefore sees the row change one
                ' field at a time: type, then name, then thickness, then lambda. When the lambda
                ' box changes, the other three already hold the new entry.
                TB_lambda_1.Text = Liste_Iso_Interm.Item(22).lambda
            Else
                ' Reached only when B1 is False, so a True B1 shadows B2 even when both are set.
                ' The same holds down the cascade: B9 is written only when B1 to B8 are all False.
                If B2 Then
                    ' Row 2 uses the boxes with suffix _2. In every cascade of both handlers, the
                    ' suffix of the boxes written matches the B flag tested just above them.
                    TB_typecomp_2.Text = Liste_Iso_Interm.Item(22).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm.Item(22).Nom
                    TB_ep_2.Text = Liste_Iso_Interm.Item(22).Epbase
                    ' Each row is filled from four separate lookups of the fixed index. Across the
                    ' two handlers that makes 2 × 3 catalogues × 9 rows × 4 fields = 216 lookups,
                    ' and renaming any of the four fields means changing each of them.
                    TB_lambda_2.Text = Liste_Iso_Interm.Item(22).lambda
                Else
                    If B3 Then
                        TB_typecomp_3.Text = Liste_Iso_Interm.Item(22).TypeMat
                        TB_typemat_3.Text = Liste_Iso_Interm.Item(22).Nom
                        TB_ep_3.Text = Liste_Iso_Interm.Item(22).Epbase
                        TB_lambda_3.Text = Liste_Iso_Interm.Item(22).lambda
                    Else
                        ' Only the Text of the four boxes changes here. The B flags are read in
                        ' this handler but never written, so the chosen row stays selected for
                        ' later clicks.
                        If B4 Then
                            TB_typecomp_4.Text = Liste_Iso_Interm.Item(22).TypeMat
                            TB_typemat_4.Text = Liste_Iso_Interm.Item(22).Nom
                            TB_ep_4.Text = Liste_Iso_Interm.Item(22).Epbase
                            TB_lambda_4.Text = Liste_Iso_Interm.Item(22).lambda
                        Else
                            ' For example, take IsoSelec True with B1 to B4 False and both B5 and
                            ' B7 True. The tests fall through to here and entry 22 goes into the
                            ' _5 boxes. B7 is never tested, so the _7 boxes keep their text.
                            If B5 Then
                                TB_typecomp_5.Text = Liste_Iso_Interm.Item(22).TypeMat
                                TB_typemat_5.Text = Liste_Iso_Interm.Item(22).Nom
                                TB_ep_5.Text = Liste_Iso_Interm.Item(22).Epbase
                                TB_lambda_5.Text = Liste_Iso_Interm.Item(22).lambda
                            Else
                                ' Each level sits in the Else of the one before it. Adding a tenth
                                ' row would mean a B10 test inside the B9 Else of all six
                                ' cascades, three per handler.
                                If B6 Then
                                    TB_typecomp_6.Text = Liste_Iso_Interm.Item(22).TypeMat
                                    TB_typemat_6.Text = Liste_Iso_Interm.Item(22).Nom
                                    TB_ep_6.Text = Liste_Iso_Interm.Item(22).Epbase
                                    TB_lambda_6.Text = Liste_Iso_Interm.Item(22).lambda
                                Else
                                    ' This handler only reads Liste_Iso_Interm and adds, removes
                                    ' or reorders nothing. Re-choosing the same catalogue and
                                    ' clicking again copies the same entry into the same row.
                                    If B7 Then
                                        TB_typecomp_7.Text = Liste_Iso_Interm.Item(22).TypeMat
                                        TB_typemat_7.Text = Liste_Iso_Interm.Item(22).Nom
                                        TB_ep_7.Text = Liste_Iso_Interm.Item(22).Epbase
                                        TB_lambda_7.Text = Liste_Iso_Interm.Item(22).lambda
                                    Else
                                        If B8 Then
                                            TB_typecomp_8.Text = Liste_Iso_Interm.Item(22).TypeMat
                                            TB_typemat_8.Text = Liste_Iso_Interm.Item(22).Nom
                                            TB_ep_8.Text = Liste_Iso_Interm.Item(22).Epbase
                                            TB_lambda_8.Text = Liste_Iso_Interm.Item(22).lambda
                                        Else
                                            ' B9 is the last test. If it is also False, control
                                            ' leaves the insulation branch with no box written and
                                            ' goes on to reset the flags.
                                            If B9 Then
                                                TB_typecomp_9.Text = Liste_Iso_Interm.Item(22).TypeMat
                                                TB_typemat_9.Text = Liste_Iso_Interm.Item(22).Nom
                                                TB_ep_9.Text = Liste_Iso_Interm.Item(22).Epbase
                                                TB_lambda_9.Text = Liste_Iso_Interm.Item(22).lambda
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' Reached only when IsoSelec is False. The same nine-row cascade as above, reading
            ' from Liste_StrucPort_Interm, which must also hold an entry at index 22.
            If StrucPortSelec Then
                ' The structure cascade writes the same boxes as the insulation cascade. Whichever
                ' catalogue was chosen, the row picked by the B flags lands in the boxes with that
                ' row's suffix.
                If B1 Then
                    TB_typecomp_1.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm.Item(22).Nom
                    ' The earlier text of the row is replaced, not merged. After this click the _1
                    ' boxes show only the structure entry, whatever catalogue filled them before.
                    TB_ep_1.Text = Liste_StrucPort_Interm.Item(22).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm.Item(22).lambda
                Else
                    If B2 Then
                        TB_typecomp_2.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                        TB_typemat_2.Text = Liste_StrucPort_Interm.Item(22).Nom
                        TB_ep_2.Text = Liste_StrucPort_Interm.Item(22).Epbase
                        TB_lambda_2.Text = Liste_StrucPort_Interm.Item(22).lambda
                    Else
                        ' For example, take IsoSelec False, StrucPortSelec True, HabillageSelec
                        ' True and only B3 True. The _3 boxes get entry 22 of
                        ' Liste_StrucPort_Interm and the cladding list is never read.
                        ' HabillageSelec is still cleared at the end.
                        If B3 Then
                            TB_typecomp_3.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                            TB_typemat_3.Text = Liste_StrucPort_Interm.Item(22).Nom
                            TB_ep_3.Text = Liste_StrucPort_Interm.Item(22).Epbase
                            TB_lambda_3.Text = Liste_StrucPort_Interm.Item(22).lambda
                        Else
                            If B4 Then
                                TB_typecomp_4.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                TB_typemat_4.Text = Liste_StrucPort_Interm.Item(22).Nom
                                TB_ep_4.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                TB_lambda_4.Text = Liste_StrucPort_Interm.Item(22).lambda
                            Else
                                ' Every row replaces its four boxes together. The only way part of
                                ' a row gets written is a lookup that throws partway, which leaves
                                ' the boxes before it already set.
                                If B5 Then
                                    TB_typecomp_5.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                    TB_typemat_5.Text = Liste_StrucPort_Interm.Item(22).Nom
                                    TB_ep_5.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                    TB_lambda_5.Text = Liste_StrucPort_Interm.Item(22).lambda
                                Else
                                    If B6 Then
                                        TB_typecomp_6.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                        TB_typemat_6.Text = Liste_StrucPort_Interm.Item(22).Nom
                                        TB_ep_6.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                        TB_lambda_6.Text = Liste_StrucPort_Interm.Item(22).lambda
                                    Else
                                        If B7 Then
                                            TB_typecomp_7.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                            TB_typemat_7.Text = Liste_StrucPort_Interm.Item(22).Nom
                                            TB_ep_7.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                            TB_lambda_7.Text = Liste_StrucPort_Interm.Item(22).lambda
                                        Else
                                            If B8 Then
                                                TB_typecomp_8.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                                TB_typemat_8.Text = Liste_StrucPort_Interm.Item(22).Nom
                                                TB_ep_8.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                                TB_lambda_8.Text = Liste_StrucPort_Interm.Item(22).lambda
                                            Else
                                                ' As in the insulation cascade, a False B9 here ends
                                                ' the structure branch with no box changed.
                                                If B9 Then
                                                    TB_typecomp_9.Text = Liste_StrucPort_Interm.Item(22).TypeMat
                                                    TB_typemat_9.Text = Liste_StrucPort_Interm.Item(22).Nom
                                                    TB_ep_9.Text = Liste_StrucPort_Interm.Item(22).Epbase
                                                    TB_lambda_9.Text = Liste_StrucPort_Interm.Item(22).lambda
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Reached only when neither IsoSelec nor StrucPortSelec is True.
                ' Liste_Habillage_Interm must hold an entry at index 22.
                If HabillageSelec Then
                    ' Cladding is the last catalogue tried. When HabillageSelec is also False,
                    ' none of the 36 boxes (9 rows × 4) is touched, and only the flag resets and
                    ' Dispo follow.
                    If B1 Then
                        TB_typecomp_1.Text = Liste_Habillage_Interm.Item(22).TypeMat
                        TB_typemat_1.Text = Liste_Habillage_Interm.Item(22).Nom
                        TB_ep_1.Text = Liste_Habillage_Interm.Item(22).Epbase
                        TB_lambda_1.Text = Liste_Habillage_Interm.Item(22).lambda
                    Else
                        If B2 Then
                            TB_typecomp_2.Text = Liste_Habillage_Interm.Item(22).TypeMat
                            TB_typemat_2.Text = Liste_Habillage_Interm.Item(22).Nom
                            TB_ep_2.Text = Liste_Habillage_Interm.Item(22).Epbase
                            TB_lambda_2.Text = Liste_Habillage_Interm.Item(22).lambda
                        Else
                            ' Reached only with IsoSelec and StrucPortSelec both False,
                            ' HabillageSelec True, and B1 and B2 both False.
                            If B3 Then
                                TB_typecomp_3.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                TB_typemat_3.Text = Liste_Habillage_Interm.Item(22).Nom
                                TB_ep_3.Text = Liste_Habillage_Interm.Item(22).Epbase
                                TB_lambda_3.Text = Liste_Habillage_Interm.Item(22).lambda
                            Else
                                If B4 Then
                                    TB_typecomp_4.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                    TB_typemat_4.Text = Liste_Habillage_Interm.Item(22).Nom
                                    TB_ep_4.Text = Liste_Habillage_Interm.Item(22).Epbase
                                    TB_lambda_4.Text = Liste_Habillage_Interm.Item(22).lambda
                                Else
                                    ' The cladding rows mirror the insulation rows, apart from the
                                    ' list they read. A change to any row's box mapping has to be
                                    ' made in all three catalogues of both handlers.
                                    If B5 Then
                                        TB_typecomp_5.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                        TB_typemat_5.Text = Liste_Habillage_Interm.Item(22).Nom
                                        TB_ep_5.Text = Liste_Habillage_Interm.Item(22).Epbase
                                        TB_lambda_5.Text = Liste_Habillage_Interm.Item(22).lambda
                                    Else
                                        If B6 Then
                                            TB_typecomp_6.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                            TB_typemat_6.Text = Liste_Habillage_Interm.Item(22).Nom
                                            TB_ep_6.Text = Liste_Habillage_Interm.Item(22).Epbase
                                            TB_lambda_6.Text = Liste_Habillage_Interm.Item(22).lambda
                                        Else
                                            If B7 Then
                                                TB_typecomp_7.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                                TB_typemat_7.Text = Liste_Habillage_Interm.Item(22).Nom
                                                TB_ep_7.Text = Liste_Habillage_Interm.Item(22).Epbase
                                                TB_lambda_7.Text = Liste_Habillage_Interm.Item(22).lambda
                                            Else
                                                If B8 Then
                                                    TB_typecomp_8.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                                    TB_typemat_8.Text = Liste_Habillage_Interm.Item(22).Nom
                                                    TB_ep_8.Text = Liste_Habillage_Interm.Item(22).Epbase
                                                    TB_lambda_8.Text = Liste_Habillage_Interm.Item(22).lambda
                                                Else
                                                    ' Row 9 is written only when B1 to B8 are all False.
                                                    ' If B9 is False as well, the handler still falls
                                                    ' through to the flag resets.
                                                    If B9 Then
                                                        TB_typecomp_9.Text = Liste_Habillage_Interm.Item(22).TypeMat
                                                        TB_typemat_9.Text = Liste_Habillage_Interm.Item(22).Nom
                                                        TB_ep_9.Text = Liste_Habillage_Interm.Item(22).Epbase
                                                        TB_lambda_9.Text = Liste_Habillage_Interm.Item(22).lambda
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The three catalogue flags are cleared after every copy, so nothing is copied on later
        ' clicks until a catalogue is chosen again.
        IsoSelec = False
        ' StrucPortSelec is cleared even when the insulation cascade did the copy. A flag left
        ' over from an earlier choice therefore cannot win on the next click.
        StrucPortSelec = False
        ' After these three lines every catalogue flag is False. B1 to B9 and the list contents
        ' are left as they were, so the next click copies nothing until other code sets a
        ' catalogue flag again.
        HabillageSelec = False
        ' Reached on every click that does not throw, including clicks that copied nothing because
        ' no catalogue or no row was selected. If the Item(22) lookup throws, this line is skipped
        ' and Dispo keeps its previous value. By then effacerButtons_10 has already run and
        ' BT_retour is already hidden.
        Dispo = True
    End Sub

    '''' click sur une des valeurs qui ne sont pas des numeros
    Private Sub Button_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_33.Click
        ' Runs before the catalogue is read, as in Button_32_Click, so the buttons are cleared
        ' even on a click that copies nothing.
        effacerButtons_10()
        ' Hidden before any flag is read, so even a click that copies nothing leaves BT_retour
        ' hidden.
        BT_retour.Visible = False

        ' Same catalogue order as Button_32_Click: insulation first, then structure, then
        ' cladding, with the earliest True flag winning.
        If IsoSelec Then
            ' Rows are chosen with the same priority as in Button_32_Click. With IsoSelec True and
            ' B1 True, only the _1 boxes receive entry 23.
            If B1 Then
                ' Entry 23 instead of 22; otherwise this cascade matches Button_32_Click line for
                ' line, including TypeMat going to TB_typecomp and Nom to TB_typemat. The chosen
                ' list must hold an entry at index 23.
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(23).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(23).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(23).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(23).lambda
            Else
                ' Reached only when B1 is False; the first True flag from B1 to B9 picks the
                ' single row written.
                If B2 Then
                    ' For example, if B2 and B8 are both True, this handler writes entry 23 into
                    ' the _2 boxes and leaves the _8 boxes unchanged. Button_32_Click would do the
                    ' same with entry 22.
                    TB_typecomp_2.Text = Liste_Iso_Interm.Item(23).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm.Item(23).Nom
                    TB_ep_2.Text = Liste_Iso_Interm.Item(23).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm.Item(23).lambda
                Else
                    If B3 Then
                        TB_typecomp_3.Text = Liste_Iso_Interm.Item(23).TypeMat
                        TB_typemat_3.Text = Liste_Iso_Interm.Item(23).Nom
                        TB_ep_3.Text = Liste_Iso_Interm.Item(23).Epbase
                        TB_lambda_3.Text = Liste_Iso_Interm.Item(23).lambda
                    Else
                        If B4 Then
                            TB_typecomp_4.Text = Liste_Iso_Interm.Item(23).TypeMat
                            TB_typemat_4.Text = Liste_Iso_Interm.Item(23).Nom
                            TB_ep_4.Text = Liste_Iso_Interm.Item(23).Epbase
                            TB_lambda_4.Text = Liste_Iso_Interm.Item(23).lambda
                        Else
                            ' The destination and the source are chosen independently. The B flag
                            ' picks the row and the constant 23 picks the entry, so any of the
                            ' nine rows can receive entry 23.
                            If B5 Then
                                TB_typecomp_5.Text = Liste_Iso_Interm.Item(23).TypeMat
                                TB_typemat_5.Text = Liste_Iso_Interm.Item(23).Nom
                                TB_ep_5.Text = Liste_Iso_Interm.Item(23).Epbase
                                TB_lambda_5.Text = Liste_Iso_Interm.Item(23).lambda
                            Else
                                ' The fixed index is the only difference between the two handlers.
                                ' Pressing Button_32, re-choosing the same catalogue, then
                                ' pressing Button_33 leaves the same row showing entry 23 in place
                                ' of entry 22.
                                If B6 Then
                                    TB_typecomp_6.Text = Liste_Iso_Interm.Item(23).TypeMat
                                    TB_typemat_6.Text = Liste_Iso_Interm.Item(23).Nom
                                    TB_ep_6.Text = Liste_Iso_Interm.Item(23).Epbase
                                    TB_lambda_6.Text = Liste_Iso_Interm.Item(23).lambda
                                Else
                                    If B7 Then
                                        TB_typecomp_7.Text = Liste_Iso_Interm.Item(23).TypeMat
                                        TB_typemat_7.Text = Liste_Iso_Interm.Item(23).Nom
                                        TB_ep_7.Text = Liste_Iso_Interm.Item(23).Epbase
                                        TB_lambda_7.Text = Liste_Iso_Interm.Item(23).lambda
                                    Else
                                        If B8 Then
                                            TB_typecomp_8.Text = Liste_Iso_Interm.Item(23).TypeMat
                                            TB_typemat_8.Text = Liste_Iso_Interm.Item(23).Nom
                                            TB_ep_8.Text = Liste_Iso_Interm.Item(23).Epbase
                                            TB_lambda_8.Text = Liste_Iso_Interm.Item(23).lambda
                                        Else
                                            ' When B9 is False too, the insulation branch of this
                                            ' handler ends here with no box written.
                                            If B9 Then
                                                TB_typecomp_9.Text = Liste_Iso_Interm.Item(23).TypeMat
                                                TB_typemat_9.Text = Liste_Iso_Interm.Item(23).Nom
                                                TB_ep_9.Text = Liste_Iso_Interm.Item(23).Epbase
                                                TB_lambda_9.Text = Liste_Iso_Interm.Item(23).lambda
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' Reached only when IsoSelec is False. Liste_StrucPort_Interm must hold an entry at
            ' index 23.
            If StrucPortSelec Then
                ' The structure cascade differs from the insulation one only in the list it reads.
                ' The row flags and boxes are the same, so the destination row is chosen
                ' identically for all three catalogues.
                If B1 Then
                    TB_typecomp_1.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm.Item(23).Nom
                    TB_ep_1.Text = Liste_StrucPort_Interm.Item(23).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm.Item(23).lambda
                Else
                    If B2 Then
                        TB_typecomp_2.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                        TB_typemat_2.Text = Liste_StrucPort_Interm.Item(23).Nom
                        TB_ep_2.Text = Liste_StrucPort_Interm.Item(23).Epbase
                        TB_lambda_2.Text = Liste_StrucPort_Interm.Item(23).lambda
                    Else
                        ' With IsoSelec and StrucPortSelec both True, this cascade is never
                        ' reached. Only the insulation list supplies entry 23, and both flags are
                        ' cleared at the end anyway.
                        If B3 Then
                            TB_typecomp_3.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                            TB_typemat_3.Text = Liste_StrucPort_Interm.Item(23).Nom
                            TB_ep_3.Text = Liste_StrucPort_Interm.Item(23).Epbase
                            TB_lambda_3.Text = Liste_StrucPort_Interm.Item(23).lambda
                        Else
                            If B4 Then
                                TB_typecomp_4.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                TB_typemat_4.Text = Liste_StrucPort_Interm.Item(23).Nom
                                TB_ep_4.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                TB_lambda_4.Text = Liste_StrucPort_Interm.Item(23).lambda
                            Else
                                If B5 Then
                                    TB_typecomp_5.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                    TB_typemat_5.Text = Liste_StrucPort_Interm.Item(23).Nom
                                    TB_ep_5.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                    TB_lambda_5.Text = Liste_StrucPort_Interm.Item(23).lambda
                                Else
                                    If B6 Then
                                        TB_typecomp_6.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                        TB_typemat_6.Text = Liste_StrucPort_Interm.Item(23).Nom
                                        TB_ep_6.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                        TB_lambda_6.Text = Liste_StrucPort_Interm.Item(23).lambda
                                    Else
                                        If B7 Then
                                            TB_typecomp_7.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                            TB_typemat_7.Text = Liste_StrucPort_Interm.Item(23).Nom
                                            TB_ep_7.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                            TB_lambda_7.Text = Liste_StrucPort_Interm.Item(23).lambda
                                        Else
                                            If B8 Then
                                                TB_typecomp_8.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                                TB_typemat_8.Text = Liste_StrucPort_Interm.Item(23).Nom
                                                TB_ep_8.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                                TB_lambda_8.Text = Liste_StrucPort_Interm.Item(23).lambda
                                            Else
                                                If B9 Then
                                                    TB_typecomp_9.Text = Liste_StrucPort_Interm.Item(23).TypeMat
                                                    TB_typemat_9.Text = Liste_StrucPort_Interm.Item(23).Nom
                                                    TB_ep_9.Text = Liste_StrucPort_Interm.Item(23).Epbase
                                                    TB_lambda_9.Text = Liste_StrucPort_Interm.Item(23).lambda
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Reached only when neither IsoSelec nor StrucPortSelec is True.
                ' Liste_Habillage_Interm must hold an entry at index 23.
                If HabillageSelec Then
                    ' Cladding is tried last here too. With all three flags False, the handler
                    ' only clears the buttons, hides BT_retour, resets the flags and sets Dispo.
                    If B1 Then
                        TB_typecomp_1.Text = Liste_Habillage_Interm.Item(23).TypeMat
                        TB_typemat_1.Text = Liste_Habillage_Interm.Item(23).Nom
                        TB_ep_1.Text = Liste_Habillage_Interm.Item(23).Epbase
                        TB_lambda_1.Text = Liste_Habillage_Interm.Item(23).lambda
                    Else
                        If B2 Then
                            TB_typecomp_2.Text = Liste_Habillage_Interm.Item(23).TypeMat
                            TB_typemat_2.Text = Liste_Habillage_Interm.Item(23).Nom
                            TB_ep_2.Text = Liste_Habillage_Interm.Item(23).Epbase
                            TB_lambda_2.Text = Liste_Habillage_Interm.Item(23).lambda
                        Else
                            If B3 Then
                                TB_typecomp_3.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                TB_typemat_3.Text = Liste_Habillage_Interm.Item(23).Nom
                                TB_ep_3.Text = Liste_Habillage_Interm.Item(23).Epbase
                                TB_lambda_3.Text = Liste_Habillage_Interm.Item(23).lambda
                            Else
                                If B4 Then
                                    TB_typecomp_4.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                    TB_typemat_4.Text = Liste_Habillage_Interm.Item(23).Nom
                                    TB_ep_4.Text = Liste_Habillage_Interm.Item(23).Epbase
                                    TB_lambda_4.Text = Liste_Habillage_Interm.Item(23).lambda
                                Else
                                    ' The thickness and lambda boxes get Epbase and lambda turned
                                    ' into text, as in every cascade. The culture point made for
                                    ' row 1 of Button_32_Click applies here as well.
                                    If B5 Then
                                        TB_typecomp_5.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                        TB_typemat_5.Text = Liste_Habillage_Interm.Item(23).Nom
                                        TB_ep_5.Text = Liste_Habillage_Interm.Item(23).Epbase
                                        TB_lambda_5.Text = Liste_Habillage_Interm.Item(23).lambda
                                    Else
                                        If B6 Then
                                            TB_typecomp_6.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                            TB_typemat_6.Text = Liste_Habillage_Interm.Item(23).Nom
                                            TB_ep_6.Text = Liste_Habillage_Interm.Item(23).Epbase
                                            TB_lambda_6.Text = Liste_Habillage_Interm.Item(23).lambda
                                        Else
                                            ' The same four fields are copied for cladding as for
                                            ' the other catalogues. No other property of the entry
                                            ' is put on screen by this handler.
                                            If B7 Then
                                                TB_typecomp_7.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                                TB_typemat_7.Text = Liste_Habillage_Interm.Item(23).Nom
                                                TB_ep_7.Text = Liste_Habillage_Interm.Item(23).Epbase
                                                TB_lambda_7.Text = Liste_Habillage_Interm.Item(23).lambda
                                            Else
                                                If B8 Then
                                                    TB_typecomp_8.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                                    TB_typemat_8.Text = Liste_Habillage_Interm.Item(23).Nom
                                                    TB_ep_8.Text = Liste_Habillage_Interm.Item(23).Epbase
                                                    TB_lambda_8.Text = Liste_Habillage_Interm.Item(23).lambda
                                                Else
                                                    If B9 Then
                                                        TB_typecomp_9.Text = Liste_Habillage_Interm.Item(23).TypeMat
                                                        TB_typemat_9.Text = Liste_Habillage_Interm.Item(23).Nom
                                                        TB_ep_9.Text = Liste_Habillage_Interm.Item(23).Epbase
                                                        TB_lambda_9.Text = Liste_Habillage_Interm.Item(23).lambda
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' As in Button_32_Click, the three flags are reset after every copy.
        IsoSelec = False
        ' Cleared whichever branch ran, including when the insulation cascade did the copy, as in
        ' Button_32_Click.
        StrucPortSelec = False
        ' The row flags B1 to B9 are not reset in this handler. If a catalogue is chosen again and
        ' the button clicked, the copy goes into the same row.
        HabillageSelec = False
        ' Same rule as in Button_32_Click: set even when nothing was copied, and skipped if the
        ' Item(23) lookup throws after the buttons were already cleared.
        Dispo = True
    End Sub

End Class
