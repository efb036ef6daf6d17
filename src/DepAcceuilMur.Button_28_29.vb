Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the source lists for the three families. Each must be assigned before a material
    ''' button is clicked, since reading an entry of a list that is Nothing throws
    ''' NullReferenceException. Button_28 reads index 18 and Button_29 reads index 19, so each list
    ''' needs at least 20 items; a shorter list throws ArgumentOutOfRangeException when its family
    ''' is selected.
    ''' </summary>


    ''' <summary>
    ''' Fills the selected row with the entry at index 18 of the selected family's list. The button
    ''' is tied to a fixed position, not to a named material, so reordering a list changes which
    ''' material this button applies.
    ''' </summary>
    Private Sub Button_28_Click(sender As System.Object, e As System.EventArgs) Handles Button_28.Click
        ' Runs before any row is written, so it takes effect even when no family or row flag is
        ' set.
        Call effacerButtons_10()
        ' Hidden on every click, including clicks that fill nothing.
        BT_retour.Visible = False
        ' Only one family list is read per click. Once this flag is True the other families are
        ' not looked at.
        If IsoSelec = True Then
            If B1 = True Then

                ' All four fields come from the same list entry, so the row always shows values of
                ' one material.
                TB_typecomp_1.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(18).Nom
                ' Unlike the handlers for entries 16 and 17, there is no CStr here. If Epbase is
                ' numeric, Visual Basic converts it when it is assigned to Text, using the current
                ' culture, so a thickness of 0.15 shows as "0,15" under French regional settings.
                TB_ep_1.Text = Liste_Iso_Interm(18).Epbase
                ' If lambda is numeric, it goes through the same culture-dependent conversion. A
                ' conductivity of 0.04 lands as "0,04", so any code that parses this box back into
                ' a number has to expect the same decimal separator.
                TB_lambda_1.Text = Liste_Iso_Interm(18).lambda

            ElseIf B2 = True Then

                ' Row 2 is filled only when B1 is False. Every box in this block carries suffix 2,
                ' matching the flag that selected it.
                TB_typecomp_2.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(18).Nom
                TB_ep_2.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(18).lambda

            ElseIf B3 = True Then

                ' This is reached only when B1 and B2 are both False.
                TB_typecomp_3.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(18).Nom
                TB_ep_3.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(18).lambda

            ElseIf B4 = True Then

                ' The row number comes only from the flag order, never from the list entry, so
                ' entry 18 can land in any of the nine rows.
                TB_typecomp_4.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(18).Nom
                TB_ep_4.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(18).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(18).Nom
                TB_ep_5.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(18).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(18).Nom
                TB_ep_6.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(18).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(18).Nom
                TB_ep_7.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(18).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(18).Nom
                TB_ep_8.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(18).lambda

            ElseIf B9 = True Then

                ' Row 9 is the last candidate. If B1 to B9 are all False, the insulation branch
                ' writes nothing and control falls through to the flag resets.
                TB_typecomp_9.Text = Liste_Iso_Interm(18).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(18).Nom
                TB_ep_9.Text = Liste_Iso_Interm(18).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(18).lambda

            End If

        ElseIf StrucPortSelec = True Then
            ' Same row selection as the insulation branch, reading the structure list instead.
            If B1 = True Then

                ' This branch runs only when IsoSelec is False. If the insulation and structure
                ' flags were both True, the structure list is not read on this click.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(18).Nom
                ' The structure entry's thickness is shown as it is, with no scaling. A numeric
                ' value goes through the same implicit, culture-dependent conversion as in the
                ' insulation branch.
                TB_ep_1.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B6 = True Then

                ' As in the insulation branch, row 6 here requires B1 to B5 all False.
                TB_typecomp_6.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(18).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_StrucPort_Interm(18).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(18).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(18).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(18).lambda

            End If
        ElseIf HabillageSelec = True Then
            ' Same row selection again, reading the cladding list.
            If B1 = True Then

                ' This is reached only when IsoSelec and StrucPortSelec are both False. Entry 18
                ' of the cladding list then fills row 1 with the same field-to-box pairing as the
                ' other families.
                TB_typecomp_1.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(18).lambda

            ElseIf B9 = True Then

                ' This is the last possible row for the cladding family. With no row flag set, the
                ' click still ends with the resets below.
                TB_typecomp_9.Text = Liste_Habillage_Interm(18).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(18).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(18).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(18).lambda
            End If

        End If
        ' These resets run only if every list read above succeeded. If the selected list has 18 or
        ' fewer items, the read at index 18 throws first. The family flag then stays True and
        ' Dispo is not set, so the next material click reads the same family again.
        IsoSelec = False
        ' All three family flags are cleared together, whichever one was used. A new family must
        ' be chosen before another catalogue click writes any row.
        StrucPortSelec = False
        ' B1 to B9 are left as they are. Only the family flags are cleared, so the row selection
        ' is still in place when the next family is chosen.
        HabillageSelec = False
        ' Reached on every path, so the screen is marked ready even when no family or row flag was
        ' set and nothing was written.
        Dispo = True

    End Sub

    ''' <summary>
    ''' Does the same as Button_28_Click but reads index 19, the twentieth entry of each list.
    ''' </summary>
    Private Sub Button_29_Click(sender As System.Object, e As System.EventArgs) Handles Button_29.Click
        ' As in Button_28, this runs before any row is written and whatever the flags are.
        Call effacerButtons_10()
        ' BT_retour is hidden before any list is read, so it stays hidden even on a click whose
        ' lookup throws.
        BT_retour.Visible = False
        ' Family precedence matches Button_28: insulation first, then structure, then cladding.
        If IsoSelec = True Then
            ' Row precedence matches Button_28: the first True flag from B1 to B9 selects the row.
            If B1 = True Then

                ' Index 19 is the twentieth entry. A list of exactly 19 items (indices 0 to 18)
                ' works for Button_28 but throws here, before any box of this row is written.
                TB_typecomp_1.Text = Liste_Iso_Interm(19).TypeMat
                ' As in Button_28, Nom goes into the typemat box and TypeMat into the typecomp
                ' box. The box suffix, not the field name, ties the value to row 1.
                TB_typemat_1.Text = Liste_Iso_Interm(19).Nom
                ' A numeric Epbase is converted on assignment with the current culture, so 0.1
                ' shows as "0,1" under French settings, just as in the index-18 handler.
                TB_ep_1.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(19).lambda

            ElseIf B2 = True Then

                ' Row 2 is filled only when B1 is False, as in Button_28.
                TB_typecomp_2.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(19).Nom
                TB_ep_2.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(19).Nom
                TB_ep_3.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(19).Nom
                TB_ep_4.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(19).Nom
                TB_ep_5.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(19).lambda

            ElseIf B6 = True Then

                TB_typecomp_6.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(19).Nom
                TB_ep_6.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(19).lambda

            ElseIf B7 = True Then

                ' Row 7 requires B1 to B6 all False, and B7 True.
                TB_typecomp_7.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(19).Nom
                TB_ep_7.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(19).Nom
                TB_ep_8.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_Iso_Interm(19).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(19).Nom
                TB_ep_9.Text = Liste_Iso_Interm(19).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(19).lambda

            End If

        ElseIf StrucPortSelec = True Then
            ' Structure list, same row selection as above.
            If B1 = True Then

                ' The structure list is read only when IsoSelec is False. The same fixed index 19
                ' applies, so this family's list also needs a twentieth entry.
                TB_typecomp_1.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B6 = True Then

                ' Entry 19 of the structure list fills row 6 only when no earlier row flag is
                ' True.
                TB_typecomp_6.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(19).lambda

            ElseIf B9 = True Then

                TB_typecomp_9.Text = Liste_StrucPort_Interm(19).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(19).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(19).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(19).lambda

            End If
        ElseIf HabillageSelec = True Then
            ' Cladding list, same row selection as above.
            If B1 = True Then

                ' The cladding list is read only when both IsoSelec and StrucPortSelec are False.
                ' The pairing of fields to boxes is unchanged from the other families.
                TB_typecomp_1.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B2 = True Then

                TB_typecomp_2.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B3 = True Then

                TB_typecomp_3.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B4 = True Then

                TB_typecomp_4.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B5 = True Then

                TB_typecomp_5.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B6 = True Then

                ' Entry 19 of the cladding list fills row 6 only when B1 to B5 are all False.
                TB_typecomp_6.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B7 = True Then

                TB_typecomp_7.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B8 = True Then

                TB_typecomp_8.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(19).lambda

            ElseIf B9 = True Then

                ' This is the last candidate row. If none of B1 to B9 is True, nothing of entry 19
                ' is shown.
                TB_typecomp_9.Text = Liste_Habillage_Interm(19).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(19).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(19).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(19).lambda
            End If

        End If
        ' These lines run only when the read at index 19 succeeded or no read was made. A list of
        ' 19 items throws above, leaving the family flag True and Dispo unchanged.
        IsoSelec = False
        ' All three family flags are cleared together, as in Button_28. A later catalogue click
        ' then writes nothing until a family flag is set again.
        StrucPortSelec = False
        ' As in Button_28, the row flags B1 to B9 are not touched here, so the previously selected
        ' row stays selected.
        HabillageSelec = False
        ' As in Button_28, set on every path, including clicks that fill nothing.
        Dispo = True
    End Sub

End Class
