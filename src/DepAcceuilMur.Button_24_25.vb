' Copies one entry of a material list into a row of text boxes on the form, in response to two
' buttons that follow the same pattern. Each handler first calls effacerButtons_10 and hides
' BT_retour. It then picks a source list from the first of IsoSelec, StrucPortSelec and
' HabillageSelec that is True, and a target row from the first of B1 to B9 that is True. The
' entry's TypeMat, Nom, Epbase and lambda go into the matching TB_typecomp, TB_typemat, TB_ep and
' TB_lambda boxes. Both handlers then clear all three category flags and set Dispo to True, so
' other code must set a flag again before the next click can copy anything. Button_24 reads entry
' 14 and Button_25 reads entry 15; apart from that index, their bodies match.
Partial Public Class DepAcceuilMur
    Inherits Form


    'coucheinter1
    'coucheinter2
    'coucheinter3


    Private Sub Button_24_Click(sender As Object, e As EventArgs) Handles Button_24.Click

        ' Called unconditionally and before any text box is written, even when no flag is set and
        ' the click ends up copying nothing.
        effacerButtons_10()
        ' BT_retour is hidden on every click, including clicks that copy nothing because no
        ' category flag is set.
        BT_retour.Visible = False



        ' The three category flags are tested with ElseIf in a fixed order. If more than one is
        ' True, only Liste_Iso_Interm is read, and the other flags are still cleared below. If
        ' none is True, no text box changes, but the flags are still reset and Dispo is still set
        ' to True.
        If IsoSelec Then
            'Les Sélections
            If B1 Then
                ' Row selection also uses ElseIf, so only the first True flag among B1 to B9 gets
                ' the values, and any later True flag is ignored. If all nine are False, nothing
                ' is written. The four fields come from the same entry, 14, which is fixed for
                ' this button. If reading that entry throws, execution never reaches the lines
                ' that clear the flags and set Dispo, so those keep their previous values.
                TB_typecomp_1.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(14).Nom
                TB_ep_1.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(14).lambda
            ElseIf B2 Then
                ' Same four fields, written to the row-2 boxes. This branch runs only when B1 is
                ' False and B2 is True.
                TB_typecomp_2.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(14).Nom
                TB_ep_2.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(14).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(14).Nom
                TB_ep_3.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(14).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(14).Nom
                TB_ep_4.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(14).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(14).Nom
                TB_ep_5.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(14).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(14).Nom
                TB_ep_6.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(14).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(14).Nom
                TB_ep_7.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(14).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(14).Nom
                TB_ep_8.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(14).lambda
            ElseIf B9 Then
                ' B9 is the last row tested. When it is False as well, this category branch leaves
                ' every text box as it was.
                TB_typecomp_9.Text = Liste_Iso_Interm(14).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(14).Nom
                TB_ep_9.Text = Liste_Iso_Interm(14).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(14).lambda
            End If


        ElseIf StrucPortSelec Then


            ' Same row mapping as the branch above, but reading Liste_StrucPort_Interm. This
            ' branch runs only when IsoSelec is False and StrucPortSelec is True, and it uses the
            ' same entry index, 14.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(14).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(14).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(14).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(14).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(14).Epbase
                ' With B9 set, for example, this branch writes only TB_typecomp_9, TB_typemat_9,
                ' TB_ep_9 and TB_lambda_9, and the boxes of rows 1 to 8 keep their contents.
                TB_lambda_9.Text = Liste_StrucPort_Interm(14).lambda
            End If

        ElseIf HabillageSelec Then

            ' Last category tested; it is reached only when IsoSelec and StrucPortSelec are both
            ' False. The same entry 14 is read from Liste_Habillage_Interm, with the same priority
            ' from B1 down to B9.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(14).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(14).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(14).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(14).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(14).lambda
            End If

        End If
        ' All three flags are cleared whichever branch ran. A second click on either button,
        ' without some other code setting a flag again, therefore copies nothing. The reset
        ' happens only after the copy, because the branch choice above reads these flags.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

        ' Dispo is set only after the flags are cleared, and it becomes True even when no category
        ' or no row flag was set and no text box changed.
        Dispo = True
    End Sub

    ''' <summary>
    ''' Same sequence as Button_24_Click, but every read uses entry 15 instead of 14. The pattern is
    ''' the button number minus 10: 24 gives 14 and 25 gives 15. Any change to the copy logic has to
    ''' be made in both handlers to keep them consistent.
    ''' </summary>
    Private Sub Button_25_Click(sender As Object, e As EventArgs) Handles Button_25.Click
        ' Called before any copy, exactly as in Button_24_Click, so both buttons leave the form in
        ' the same state before writing.
        effacerButtons_10()
        BT_retour.Visible = False



        ' Same category priority as the other handler: the iso list first, then the structural
        ' list, then the cladding list. Only the first True flag decides the source, and if none
        ' is True this handler only hides BT_retour, resets the flags and sets Dispo.
        If IsoSelec Then
            'Les Sélections
            If B1 Then
                ' Entry 15 is read four times, once per field. If that read throws, the flag reset
                ' and the Dispo assignment at the end are skipped, so a failed click can leave
                ' IsoSelec still True for the next click.
                TB_typecomp_1.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(15).Nom
                TB_ep_1.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(15).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(15).Nom
                TB_ep_2.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(15).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(15).Nom
                TB_ep_3.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(15).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(15).Nom
                TB_ep_4.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(15).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(15).Nom
                TB_ep_5.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(15).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(15).Nom
                TB_ep_6.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(15).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(15).Nom
                TB_ep_7.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(15).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(15).Nom
                TB_ep_8.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(15).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(15).Nom
                TB_ep_9.Text = Liste_Iso_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(15).lambda
            End If


        ElseIf StrucPortSelec Then


            ' Structural branch: the same row priority from B1 to B9, reading entry 15 of
            ' Liste_StrucPort_Interm. It is reached only when IsoSelec is False.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(15).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(15).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(15).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(15).Epbase
                ' Row 9 is the last choice here, so when B1 to B9 are all False the structural
                ' branch writes nothing.
                TB_lambda_9.Text = Liste_StrucPort_Interm(15).lambda
            End If

        ElseIf HabillageSelec Then

            ' Cladding branch, reached only when the two earlier category flags are False. Entry
            ' 15 of Liste_Habillage_Interm fills the row picked by the first True flag among B1 to
            ' B9.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(15).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(15).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(15).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(15).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(15).lambda
            End If

        End If
        ' The flags are cleared here, after the copy, for the same reason as in Button_24_Click:
        ' the branch tests above must still see them. Clearing all three also drops any flag that
        ' was True but not used because an earlier category won.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

        ' Dispo is set last and unconditionally, after the flags are reset, matching the other
        ' handler.
        Dispo = True
    End Sub

End Class
