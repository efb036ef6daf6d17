' Fills one numbered row of material text boxes from the entry at a fixed index when the matching
' button is clicked: index 24 for Button_34 and index 25 for Button_35. Each handler picks the
' source list by testing IsoSelec, StrucPortSelec and HabillageSelec in that order. It then tests
' B1 to B9 in order and writes TypeMat, Nom, Epbase and lambda into the four text boxes whose
' number matches the first flag that is True. The flags must be set by other code before the
' click. Afterwards the handler clears all three category flags and sets Dispo to True, whether or
' not anything was written.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by fixed position in the click handlers. If a list is Nothing, a NullReferenceException
    ''' is raised on the first click that reaches its branch with a row flag set.
    ''' </summary>
    ''' <summary>
    ''' Used only when IsoSelec is False and StrucPortSelec is True.
    ''' </summary>
    ''' <summary>
    ''' Used only when neither IsoSelec nor StrucPortSelec is True.
    ''' </summary>

    Private Sub Button_34_Click(sender As Object, e As EventArgs) Handles Button_34.Click
        ' Handles the index 24 button. effacerButtons_10 runs before any row is written, and
        ' BT_retour is hidden on every click, even when no category flag is set and nothing is
        ' copied.
        effacerButtons_10()
        BT_retour.Visible = False
        ' Only one list is read per click. If both IsoSelec and StrucPortSelec are True, the Iso
        ' list wins and the StrucPort one is ignored.
        If IsoSelec Then
            ' Only the first True flag among B1 to B9 counts, so with B2 and B5 both set, only the
            ' text boxes ending in 2 are written. If none is True, this branch writes nothing, but
            ' the flags are still cleared at the end.
            If B1 Then
                ' The same list element is read once per field, so index 24 must be in range each
                ' time. For a zero-based list that needs at least 25 entries; otherwise an
                ' out-of-range exception stops the handler before the flags are cleared.
                TB_typecomp_1.Text = Liste_Iso_Interm(24).TypeMat
                ' Nom, not TypeMat, goes to TB_typemat, while TypeMat went to TB_typecomp on the
                ' line above. Every branch in both handlers keeps this crossed pairing, so an edit
                ' to one branch should keep it too.
                TB_typemat_1.Text = Liste_Iso_Interm(24).Nom
                ' If Epbase is a floating-point value, CStr formats it with the current culture's
                ' decimal separator, so code that parses TB_ep back to a number has to use the
                ' same culture.
                TB_ep_1.Text = CStr(Liste_Iso_Interm(24).Epbase)
                ' lambda goes through the same CStr conversion, and this handler adds no rounding
                ' or unit to the text it writes.
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B2 Then
                ' Row 2 receives the same four fields as row 1. Each row branch differs only in
                ' the numeric suffix of the text boxes it writes.
                TB_typecomp_2.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(24).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(24).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B4 Then
                ' Row 4 is reached only when B1, B2 and B3 are all False. Each branch writes
                ' exactly one row's four text boxes.
                TB_typecomp_4.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(24).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(24).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(24).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(24).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(24).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(24).lambda)
            ElseIf B9 Then
                ' B9 is the last flag tested. With all nine False, the Iso branch ends without
                ' changing any text box.
                TB_typecomp_9.Text = Liste_Iso_Interm(24).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(24).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(24).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(24).lambda)
            End If
        ElseIf StrucPortSelec Then
            ' Mirrors the Iso branch row for row. A change to the copied fields or to the row
            ' order has to be repeated in all three category branches of both handlers, or the two
            ' buttons will behave differently.
            If B1 Then
                ' On this path only Liste_StrucPort_Interm is indexed, so it must contain index
                ' 24. The sizes of the Iso and Habillage lists do not matter here.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_1.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_1.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_2.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_2.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_3.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_3.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_4.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_4.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_5.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_5.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_6.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_6.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_7.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_7.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_8.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_8.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(24).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(24).Nom
                TB_ep_9.Text = CStr(Liste_StrucPort_Interm(24).Epbase)
                TB_lambda_9.Text = CStr(Liste_StrucPort_Interm(24).lambda)
            End If
        ElseIf HabillageSelec Then
            ' Last category tested. If HabillageSelec is also False, no list is read and no text
            ' box changes, yet the flags and Dispo are still reset below.
            If B1 Then
                ' Reads the same position, 24, as the other two branches, so this button picks the
                ' same slot whichever category is active.
                TB_typecomp_1.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_1.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_1.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_2.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_2.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_3.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_3.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_4.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_4.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_5.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_5.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_6.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_6.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_7.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_7.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_8.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_8.Text = CStr(Liste_Habillage_Interm(24).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(24).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(24).Nom
                TB_ep_9.Text = CStr(Liste_Habillage_Interm(24).Epbase)
                TB_lambda_9.Text = CStr(Liste_Habillage_Interm(24).lambda)
            End If
        End If
        ' All three category flags are cleared. Until one of them is set again, a further click on
        ' this or the index 25 button writes no row.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False
        ' Dispo becomes True on every click that gets this far. That includes clicks where no
        ' category or row flag was set and nothing was copied.
        Dispo = True
    End Sub

    ''' <summary>
    ''' Same structure as the index 24 handler, but every read uses index 25, so any list consulted
    ''' needs at least 26 entries when zero-based. Both handlers read and clear the same flags, so a
    ''' click on either one uses up the current category selection.
    ''' </summary>
    Private Sub Button_35_Click(sender As Object, e As EventArgs) Handles Button_35.Click
        ' As in the index 24 handler, these two steps run before the flag checks, so they take
        ' effect even when nothing is copied.
        effacerButtons_10()
        BT_retour.Visible = False
        ' Same priority as before: IsoSelec, then StrucPortSelec, then HabillageSelec. The first
        ' True flag decides which list supplies entry 25.
        If IsoSelec Then
            ' Worked case: with IsoSelec and B3 True and B1 and B2 False, only TB_typecomp_3,
            ' TB_typemat_3, TB_ep_3 and TB_lambda_3 receive the fields of Liste_Iso_Interm(25).
            If B1 Then
                ' If index 25 is out of range, the exception is raised here, and IsoSelec and the
                ' other flags stay set because the clearing at the end is never reached.
                TB_typecomp_1.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(25).Nom
                TB_ep_1.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(25).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(25).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(25).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(25).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(25).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(25).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(25).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(25).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(25).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(25).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(25).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(25).lambda)
            End If
        ElseIf StrucPortSelec Then
            ' StrucPort rows follow the same first-True order as the Iso rows above. A False
            ' IsoSelec is what lets the code reach this list.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_1.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_1.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_2.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_2.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_3.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_3.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_4.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_4.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_5.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_5.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_6.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_6.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_7.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_7.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_8.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_8.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(25).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(25).Nom
                TB_ep_9.Text = CStr(Liste_StrucPort_Interm(25).Epbase)
                TB_lambda_9.Text = CStr(Liste_StrucPort_Interm(25).lambda)
            End If
        ElseIf HabillageSelec Then
            ' Habillage rows use the same order. With B1 to B9 all False, nothing is written in
            ' this branch.
            If B1 Then
                ' Index 25 of Liste_Habillage_Interm is read only on this path, so a short
                ' Habillage list causes no error while IsoSelec or StrucPortSelec is True.
                TB_typecomp_1.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_1.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_1.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_2.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_2.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_3.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_3.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_4.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_4.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_5.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_5.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_6.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_6.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_7.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_7.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_8.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_8.Text = CStr(Liste_Habillage_Interm(25).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(25).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(25).Nom
                TB_ep_9.Text = CStr(Liste_Habillage_Interm(25).Epbase)
                TB_lambda_9.Text = CStr(Liste_Habillage_Interm(25).lambda)
            End If
        End If
        ' Same clearing as after the index 24 pick.
        IsoSelec = False
        ' The reset runs only when every read above succeeded or no branch matched. An index error
        ' earlier leaves all three flags as they were.
        StrucPortSelec = False
        HabillageSelec = False
        ' Neither handler assigns B1 to B9. Whatever row flag is set stays as other code left it
        ' when the next category is chosen.
        Dispo = True
    End Sub
End Class
