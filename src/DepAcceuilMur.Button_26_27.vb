' Fills one row of material text boxes from a catalogue entry when a material case is clicked:
' Button_26 reads entry 16 and Button_27 reads entry 17. Each handler picks the source list from
' three selection flags, tested in the fixed order IsoSelec, StrucPortSelec, HabillageSelec. It
' picks the target row from B1 to B9, taking the first one that is True. Four fields of the entry
' go into that row's four text boxes. Both handlers then clear all three selection flags and set
' Dispo to True, so other code of the form must set a selection flag again before each click for
' anything to be written.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles a click on material case 16. The steps run in a fixed order: clear the buttons and
    ''' hide the back button, copy the entry, then reset the flags. The copy reads the flags, so the
    ''' resets must stay after it; moved before it, no text box would ever be written.
    ''' </summary>
    Private Sub Button_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_26.Click
        'clic sur une case Matériau

        effacerButtons_10()
        ' This runs after effacerButtons_10 and before any text box is written, so the back button
        ' is hidden even when no flag is set and the click writes nothing.
        BT_retour.Visible = False

        'on ramène la case matériau 16
        If IsoSelec Then
            ' The row is the first True among B1 to B9, tested in that order. With B1 and B3 both
            ' True, only row 1 is filled. If none is True, the chosen list is not read at all and
            ' every row keeps its text.
            If B1 Then
                ' TypeMat goes into the TB_typecomp box and Nom into the TB_typemat box. This
                ' pairing holds for all nine rows in all three lists, so keep it when adding or
                ' editing a row. The read needs an entry at index 16 in the selected list; without
                ' one, it fails before any box of the row is written.
                TB_typecomp_1.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(16).Nom
                ' If Epbase is numeric, CStr formats it with the current culture. Under a French
                ' culture a thickness of 0.2 shows as "0,2", so code that parses these boxes back
                ' must use the same culture.
                TB_ep_1.Text = CStr(Liste_Iso_Interm(16).Epbase)
                ' The same culture-dependent formatting applies to lambda. The row's four boxes
                ' are filled one after another, so a failure on a later read would leave the
                ' earlier boxes already overwritten.
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(16).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(16).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(16).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(16).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(16).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(16).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(16).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(16).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(16).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(16).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(16).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(16).lambda)

            End If

        ElseIf StrucPortSelec Then
            ' This branch is reached only when IsoSelec is False. It applies the same B1 to B9 row
            ' order, but reads from Liste_StrucPort_Interm, which also needs an entry at index 16.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_1.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_1.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_2.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_2.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_3.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_3.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_4.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_4.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_5.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_5.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_6.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_6.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_7.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_7.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_8.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_8.Text = CStr(Liste_StrucPort_Interm(16).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(16).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(16).Nom
                TB_ep_9.Text = CStr(Liste_StrucPort_Interm(16).Epbase)
                TB_lambda_9.Text = CStr(Liste_StrucPort_Interm(16).lambda)

            End If

        ElseIf HabillageSelec Then
            ' This branch is reached only when IsoSelec and StrucPortSelec are both False. It
            ' reads Liste_Habillage_Interm with the same row order and the same field pairing as
            ' the branches above.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_1.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_1.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_2.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_2.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_3.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_3.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_4.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_4.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_5.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_5.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_6.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_6.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_7.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_7.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_8.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_8.Text = CStr(Liste_Habillage_Interm(16).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(16).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(16).Nom
                TB_ep_9.Text = CStr(Liste_Habillage_Interm(16).Epbase)
                TB_lambda_9.Text = CStr(Liste_Habillage_Interm(16).lambda)

            End If
        End If
        ' Once all three flags are False, a later catalogue click writes into no row.
        IsoSelec = False
        ' The flags are cleared whichever branch ran. A flag left set from one category therefore
        ' cannot send the next catalogue click to the wrong list.
        StrucPortSelec = False
        HabillageSelec = False


        ' Dispo is set True on every path through the handler, including when no row was written.
        ' Code that checks it cannot tell a filled row from a click that changed nothing.
        Dispo = True

    End Sub


    ''' <summary>
    ''' Handles material case 17. It matches Button_26_Click step for step except that every read
    ''' uses index 17, so a change to the flow of one handler has to be made in the other as well.
    ''' </summary>
    Private Sub Button_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_27.Click
        'clic sur une case Matériau
        'on ramène la case matériau 17

        effacerButtons_10()
        ' The back button is hidden before the copy, in the same order as in Button_26_Click,
        ' whatever the flags hold.
        BT_retour.Visible = False

        ' Example: with IsoSelec False, StrucPortSelec True and B4 True, this test fails and the
        ' next one passes. The inner chain skips B1 to B3, and row 4 receives entry 17 of
        ' Liste_StrucPort_Interm in its four boxes.
        If IsoSelec Then
            ' Here too only the first True among B1 to B9 is used, and none True means no read of
            ' the list.
            If B1 Then
                ' The read needs an entry at index 17 in Liste_Iso_Interm. As before, TypeMat
                ' fills TB_typecomp and Nom fills TB_typemat.
                TB_typecomp_1.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(17).Nom
                ' The thickness and lambda values are converted with CStr and follow the current
                ' culture's decimal separator.
                TB_ep_1.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_1.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(17).Nom
                TB_ep_2.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_2.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(17).Nom
                TB_ep_3.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_3.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(17).Nom
                TB_ep_4.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_4.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(17).Nom
                TB_ep_5.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_5.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(17).Nom
                TB_ep_6.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_6.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(17).Nom
                TB_ep_7.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_7.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(17).Nom
                TB_ep_8.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_8.Text = CStr(Liste_Iso_Interm(17).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(17).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(17).Nom
                TB_ep_9.Text = CStr(Liste_Iso_Interm(17).Epbase)
                TB_lambda_9.Text = CStr(Liste_Iso_Interm(17).lambda)

            End If

        ElseIf StrucPortSelec Then
            ' This branch runs only when IsoSelec is False and reads index 17 of
            ' Liste_StrucPort_Interm, using the same row order.
            If B1 Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_1.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_1.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_2.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_2.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_3.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_3.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_4.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_4.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_5.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_5.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_6.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_6.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_7.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_7.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_8.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_8.Text = CStr(Liste_StrucPort_Interm(17).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(17).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(17).Nom
                TB_ep_9.Text = CStr(Liste_StrucPort_Interm(17).Epbase)
                TB_lambda_9.Text = CStr(Liste_StrucPort_Interm(17).lambda)

            End If

        ElseIf HabillageSelec Then
            ' This branch runs only when the two flags above are False and reads index 17 of
            ' Liste_Habillage_Interm. If this flag is False too, the handler goes straight to the
            ' resets.
            If B1 Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_1.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_1.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_2.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_2.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_3.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_3.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_4.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_4.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_5.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_5.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_6.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_6.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_7.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_7.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_8.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_8.Text = CStr(Liste_Habillage_Interm(17).lambda)
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(17).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(17).Nom
                TB_ep_9.Text = CStr(Liste_Habillage_Interm(17).Epbase)
                TB_lambda_9.Text = CStr(Liste_Habillage_Interm(17).lambda)

            End If

        End If
        ' The same resets as in Button_26_Click.
        IsoSelec = False
        ' The flags are cleared after the copy for the same reason as in Button_26_Click: the copy
        ' needs them, and the next click needs them cleared.
        StrucPortSelec = False
        HabillageSelec = False


        ' As in Button_26_Click, Dispo becomes True whether or not a row was filled.
        Dispo = True

    End Sub
End Class
