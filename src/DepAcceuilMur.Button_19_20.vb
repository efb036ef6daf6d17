Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This button has two roles. While Dispo is False it opens the insulation list and marks that
    ''' list as the source. Once Dispo is True it places entry 9 of whichever list was marked into
    ''' the selected row.
    ''' </summary>
    Private Sub Button_19_Click(sender As Object, e As EventArgs) Handles Button_19.Click
        ' Dispo selects the role of the click. Neither handler here sets it to False, and both set
        ' it True before returning. So after the first click on either button, every later click
        ' on either one takes the placing branch until Dispo is set False again.
        If Dispo = False Then
            ' Opening a list only sets the source flags. The target row is read from the B flags
            ' at placing time.
            affListeIso()
            ' An opening click leaves exactly one of the three source flags True, so at most one
            ' arm of the placing chain can match. If several were True at once, the chain's order
            ' would decide: IsoSelec first, then StrucPortSelec, then HabillageSelec.
            IsoSelec = True
            ' StrucPortSelec is cleared here so that a load-bearing selection made by Button_20 is
            ' dropped when this button opens the insulation list instead.
            StrucPortSelec = False
            ' HabillageSelec is cleared here as well. A Habillage selection is therefore lost when
            ' either button takes the opening branch.
            HabillageSelec = False
        Else
            ' The list buttons and the back button are hidden before any row is written. They
            ' disappear even when no source flag or B flag matches.
            effacerButtons_10()
            ' Because hiding comes first, a failing read of the list entry below still leaves both
            ' the list buttons and BT_retour hidden. It also leaves the source flags unreset,
            ' since the reset comes after the dispatch. The first read of an entry in each block
            ' is the one that would throw, so no box of that row is written.
            BT_retour.Visible = False
            ' The source list comes from the flag set when a list was opened, not from this
            ' button. If Button_20 opened the load-bearing list, a click here writes
            ' Liste_StrucPort_Interm(9), not an insulation entry.
            If IsoSelec = True Then
                ' Rows are tested from 1 upward with ElseIf. If several B flags are True, only the
                ' lowest-numbered row is filled. If none is True, no row changes, but the buttons
                ' are still cleared and the source flags reset below.
                If B1 = True Then
                    ' Every placing branch reads entry 9, so the marked list must hold an entry at
                    ' that index.
                    TB_typecomp_1.Text = Liste_Iso_Interm(9).TypeMat
                    ' The field names cross over: TypeMat goes into TB_typecomp_n and Nom into
                    ' TB_typemat_n. All 54 blocks in this file keep this mapping (two buttons,
                    ' three lists, nine rows), so a change to it must be repeated in every block.
                    TB_typemat_1.Text = Liste_Iso_Interm(9).Nom
                    ' Epbase goes to TB_ep_n and lambda to TB_lambda_n. Each block writes exactly
                    ' these four boxes of one row and leaves every other row's boxes as they were.
                    TB_ep_1.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(9).Nom
                    ' Example: with IsoSelec True and both B2 and B5 True, the B1 test fails, the
                    ' B2 test matches, and row 2 receives entry 9 of the insulation list. Row 5 is
                    ' untouched.
                    TB_ep_2.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(9).Epbase
                    ' The B flags are only read in these handlers, never changed. So the same row
                    ' stays the target, and the next placing click that finds a source flag set
                    ' writes this row again, overwriting its four boxes.
                    TB_lambda_3.Text = Liste_Iso_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(9).Epbase
                    ' The row index appears twice in each block, once in the B flag and once in
                    ' the text box names. A block whose flag and box numbers disagreed would fill
                    ' a row other than the one selected.
                    TB_lambda_5.Text = Liste_Iso_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(9).lambda
                ElseIf B9 = True Then
                    ' Rows run from 1 to 9. Adding a tenth row would need another ElseIf here and
                    ' in each of the other five chains in this file.
                    TB_typecomp_9.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(9).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(9).lambda
                End If
            ElseIf StrucPortSelec = True Then
                ' This is the same row dispatch for the load-bearing list, reading
                ' Liste_StrucPort_Interm(9).
                If B1 = True Then
                    ' Only the list read differs from the insulation chain above. The row order,
                    ' the fields read and the boxes written are the same, so a given B flag always
                    ' targets the same row whichever list was marked.
                    TB_typecomp_1.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_1.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_2.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B3 = True Then
                    ' Example: after Button_20 opened the load-bearing list with only B3 True, a
                    ' click here fills TB_typecomp_3, TB_typemat_3, TB_ep_3 and TB_lambda_3 from
                    ' Liste_StrucPort_Interm(9). StrucPortSelec is then cleared.
                    TB_typecomp_3.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_3.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_4.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_5.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_6.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_7.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_8.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_StrucPort_Interm(9).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_StrucPort_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_StrucPort_Interm(9).Nom
                    TB_ep_9.Text = Liste_StrucPort_Interm(9).Epbase
                    TB_lambda_9.Text = Liste_StrucPort_Interm(9).lambda
                End If
            ElseIf HabillageSelec = True Then
                ' This is the same row dispatch for the Habillage list, reading
                ' Liste_Habillage_Interm(9).
                If B1 = True Then
                    ' Neither handler here sets HabillageSelec True; both only clear it. This
                    ' chain therefore runs only when HabillageSelec is already True on entry to a
                    ' placing click and IsoSelec and StrucPortSelec are both False.
                    TB_typecomp_1.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_1.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_1.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_2.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_2.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_3.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_3.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B4 = True Then
                    ' Entry 9 must exist in the Habillage list too. The marked list decides which
                    ' list's bounds matter, so each list needs an entry at index 9 for this button
                    ' to place from it.
                    TB_typecomp_4.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_4.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_4.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_5.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_5.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_6.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_6.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_7.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_7.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_8.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_8.Text = Liste_Habillage_Interm(9).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Habillage_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Habillage_Interm(9).Nom
                    TB_ep_9.Text = Liste_Habillage_Interm(9).Epbase
                    TB_lambda_9.Text = Liste_Habillage_Interm(9).lambda
                End If
            End If
            Dispo = True
            ' With all source flags cleared, a later placing click fills no row until a source
            ' flag is set again.
            IsoSelec = False
            ' The flags are cleared only after the dispatch, because the dispatch reads them.
            ' Clearing them ends the selection. Example: a second click on either button while
            ' Dispo stays True hides the buttons again but writes nothing, since every source test
            ' then fails.
            StrucPortSelec = False
            HabillageSelec = False
        End If
        ' This is reached on both branches. So the click that only opens the list already switches
        ' this button and Button_20 into placing mode.
        Dispo = True
    End Sub

    ''' <summary>
    ''' This mirrors Button_19_Click. While Dispo is False it opens the load-bearing list; otherwise
    ''' it places entry 10 of the marked list. Keep the two handlers in step when changing either.
    ''' </summary>
    Private Sub Button_20_Click(sender As Object, e As EventArgs) Handles Button_20.Click
        ' The opening branch changes neither the B flags nor any row text box. It only shows the
        ' load-bearing list and marks the source, so a B flag must be True before the placing
        ' click for any row to be filled.
        If Dispo = False Then
            affListeStrucPort()
            IsoSelec = False
            ' Only StrucPortSelec is left True. IsoSelec is cleared because the placing chain
            ' tests it first and would otherwise take precedence over the load-bearing list.
            StrucPortSelec = True
            HabillageSelec = False
        Else
            ' This placing branch hides the same controls in the same order as Button_19_Click,
            ' before any entry is read. A failing read here likewise leaves them hidden with the
            ' source flags still set.
            effacerButtons_10()
            BT_retour.Visible = False
            ' As in Button_19_Click, the marked list decides the source. After the insulation list
            ' was opened, this click writes Liste_Iso_Interm(10).
            If IsoSelec = True Then
                ' Example: with IsoSelec True and only B4 True, the tests for rows 1 to 3 fail.
                ' Row 4 receives TypeMat, Nom, Epbase and lambda of Liste_Iso_Interm(10), and rows
                ' 1 to 3 and 5 to 9 keep their text.
                If B1 = True Then
                    ' Each button maps to one fixed index, the same in all three lists: 9 for
                    ' Button_19, 10 for Button_20.
                    TB_typecomp_1.Text = Liste_Iso_Interm(10).TypeMat
                    ' The crossed mapping of TypeMat to TB_typecomp_n and Nom to TB_typemat_n is
                    ' the same as in Button_19_Click. The two handlers must change together for a
                    ' row to look the same whichever button filled it.
                    TB_typemat_1.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Iso_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(10).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(10).lambda
                End If
            ElseIf StrucPortSelec = True Then
                ' This is the load-bearing dispatch for entry 10, in the same row order as above.
                If B1 = True Then
                    ' With the load-bearing list marked, this button needs index 10 to be in range
                    ' in Liste_StrucPort_Interm, one past the index Button_19 reads from the same
                    ' list.
                    TB_typecomp_1.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_1.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_2.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_3.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_4.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_5.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B6 = True Then
                    ' As in every chain, row 6 is reached only when B1 to B5 are all False. A True
                    ' flag on a lower row always takes priority.
                    TB_typecomp_6.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_6.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_7.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_8.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_StrucPort_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_StrucPort_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_StrucPort_Interm(10).Nom
                    TB_ep_9.Text = Liste_StrucPort_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_StrucPort_Interm(10).lambda
                End If
            ElseIf HabillageSelec = True Then
                ' This is the Habillage dispatch for entry 10, in the same row order as above.
                If B1 = True Then
                    ' The Habillage dispatch for entry 10 has the same precondition as the other
                    ' chains: HabillageSelec True on entry, with the two earlier source flags
                    ' False.
                    TB_typecomp_1.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_1.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_1.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_1.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_2.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_2.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_2.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_3.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_3.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_3.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_4.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_4.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_4.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_5.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_5.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_5.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_6.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_6.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_6.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_7.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_7.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_7.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_8.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_8.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_8.Text = Liste_Habillage_Interm(10).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Habillage_Interm(10).TypeMat
                    TB_typemat_9.Text = Liste_Habillage_Interm(10).Nom
                    TB_ep_9.Text = Liste_Habillage_Interm(10).Epbase
                    TB_lambda_9.Text = Liste_Habillage_Interm(10).lambda
                End If
            End If
            ' This branch reaches the same end state as the placing branch of Button_19_Click: no
            ' source flag set and, after the final assignment, Dispo True.
            IsoSelec = False
            StrucPortSelec = False
            ' With HabillageSelec now False as well, a placing click on either button does nothing
            ' beyond hiding controls until a source flag is True again.
            HabillageSelec = False
        End If
        ' This is set on both branches, as in Button_19_Click. The source flags above are cleared
        ' only on the placing branch, so the list marked by the opening click survives until the
        ' next placing click.
        Dispo = True
    End Sub

End Class
