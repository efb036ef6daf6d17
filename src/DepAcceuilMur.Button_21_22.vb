' Two click handlers of the DepAcceuilMur form fill one of nine rows of text boxes (TB_typecomp,
' TB_typemat, TB_ep, TB_lambda) from material lists, steered by flags shared across the form.
' Dispo works as a two-step switch. When it is False, Button_21 calls affListeHabillage and
' records the Habillage category, while Button_22 writes a fixed air entry; both then set Dispo to
' True. When Dispo is True, each button copies one fixed entry (index 11 for Button_21, 12 for
' Button_22) from the list that IsoSelec, StrucPortSelec or HabillageSelec points at. The target
' row is the first of B1 to B9 that is True, and after a copy all three category flags are
' cleared.
Imports System.Windows.Forms
Imports System.Math
Imports System.Drawing.Color


Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Button_21 serves two purposes. With Dispo False it only calls affListeHabillage and records
    ''' that category; with Dispo True it copies entry 11 of the recorded category into the selected
    ''' row. Example: Dispo False and B4 True. The first click sets HabillageSelec and Dispo. A
    ''' second click, with Dispo still True, writes Liste_Habillage_Interm(11) into the four row-4
    ''' boxes.
    ''' </summary>
    Private Sub Button_21_Click(sender As System.Object, e As System.EventArgs) Handles Button_21.Click

        ' Dispo False means no category has been chosen yet, so this click chooses Habillage
        ' instead of picking an entry.
        If Not Dispo Then

            ' affListeHabillage runs before the flags change; the flags only record which list a
            ' later pick will read.
            affListeHabillage()
            ' Exactly one category flag is left True, so the next pick in this handler or in
            ' Button_22 reads Liste_Habillage_Interm rather than a list chosen earlier.
            IsoSelec = False
            StrucPortSelec = False
            HabillageSelec = True

        Else

            ' effacerButtons_10 runs before the copy, whether or not any row or category flag is
            ' set, so it is called even when nothing ends up written.
            effacerButtons_10()

            ' Only the picking branch hides BT_retour here; the category-choosing branch above
            ' leaves its visibility unchanged, unlike Button_22, which hides it before branching.
            BT_retour.Visible = False

            ' The category flags are tested in a fixed priority: Iso, then StrucPort, then
            ' Habillage. If several were True, only the first list is read. If none is True,
            ' nothing is copied, yet the flags are still reset below.
            If IsoSelec Then

                ' The row is chosen by the first True flag from B1 to B9, so a later True flag is
                ' ignored. With no flag True, no box changes.
                If B1 Then

                    ' Index 11 is fixed for this button, so the list must have an element at that
                    ' position; otherwise the access fails before any box of the row is written.
                    TB_typecomp_1.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(11).Nom
                    ' Epbase and lambda are assigned straight to Text, so if they are not String,
                    ' the box shows VB's string conversion of the value, formatted with the
                    ' current culture.
                    TB_ep_1.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(11).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(11).lambda

                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(11).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(11).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(11).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(11).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(11).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(11).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_Iso_Interm(11).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(11).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(11).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(11).lambda

                End If

            ElseIf StrucPortSelec Then

                ' This is the same nine-row dispatch as above, reading Liste_StrucPort_Interm, and
                ' it is reached only when IsoSelec is False. The four fields are copied in the
                ' same order in all 27 blocks of this handler, so a change to one block must be
                ' repeated in the others.
                If B1 Then

                    TB_typecomp_1.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_1.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm(11).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_2.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_3.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_4.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_5.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_6.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_7.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_8.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_StrucPort_Interm(11).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_StrucPort_Interm(11).TypeMat
                    TB_typemat_9.Text = Liste_StrucPort_Interm(11).Nom
                    TB_ep_9.Text = Liste_StrucPort_Interm(11).Epbase
                    TB_lambda_9.Text = Liste_StrucPort_Interm(11).lambda

                End If


            ElseIf HabillageSelec Then

                ' This block follows this handler's Dispo False branch, which sets only
                ' HabillageSelec, so that two-click sequence lands here unless other code changes
                ' the flags in between.
                If B1 Then

                    TB_typecomp_1.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_1.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_1.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_1.Text = Liste_Habillage_Interm(11).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_2.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_2.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_2.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_3.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_3.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_3.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_4.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_4.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_4.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_5.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_5.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_5.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_6.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_6.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_6.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_7.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_7.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_7.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_8.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_8.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_8.Text = Liste_Habillage_Interm(11).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_Habillage_Interm(11).TypeMat
                    TB_typemat_9.Text = Liste_Habillage_Interm(11).Nom
                    TB_ep_9.Text = Liste_Habillage_Interm(11).Epbase
                    TB_lambda_9.Text = Liste_Habillage_Interm(11).lambda

                End If

            End If

            ' Clearing every category flag after a pick means a further click while Dispo stays
            ' True copies nothing until a category is chosen again.
            IsoSelec = False
            StrucPortSelec = False
            HabillageSelec = False

        End If

        ' Dispo is set True in both branches, and nothing in this handler sets it back to False.
        ' After the first click, later clicks of Button_21 take the picking branch unless other
        ' code resets Dispo.
        Dispo = True

    End Sub

    ''' <summary>
    ''' Button_22 follows the same two-step scheme as Button_21. Its Dispo False branch writes a
    ''' fixed air entry into the selected row instead of opening a list, and its picking branch
    ''' reads index 12.
    ''' </summary>
    Private Sub Button_22_Click(sender As System.Object, e As System.EventArgs) Handles Button_22.Click

        ' BT_retour is hidden before the Dispo test, so it disappears on both paths of this
        ' handler.
        BT_retour.Visible = False

        ' With Dispo False no list has been chosen, so this button writes a fixed air layer
        ' directly rather than an entry from a list.
        If Not Dispo Then

            ' As in the list branches, only the first True flag among B1 to B9 is filled; with
            ' none True, the fixed values are not written anywhere.
            If B1 Then

                ' The four fixed strings take the place of TypeMat, Nom, Epbase and lambda from a
                ' list entry. Thickness is the text "0", and lambda is the text "0,022", written
                ' with a comma as the decimal separator.
                TB_typecomp_1.Text = "Lame d'air"
                TB_typemat_1.Text = "Air"
                TB_ep_1.Text = "0"
                TB_lambda_1.Text = "0,022"


            ElseIf B2 Then

                TB_typecomp_2.Text = "Lame d'air"
                TB_typemat_2.Text = "Air"
                TB_ep_2.Text = "0"
                TB_lambda_2.Text = "0,022"
            ElseIf B3 Then

                TB_typecomp_3.Text = "Lame d'air"
                TB_typemat_3.Text = "Air"
                TB_ep_3.Text = "0"
                TB_lambda_3.Text = "0,022"

            ElseIf B4 Then

                TB_typecomp_4.Text = "Lame d'air"
                TB_typemat_4.Text = "Air"
                TB_ep_4.Text = "0"
                TB_lambda_4.Text = "0,022"

            ElseIf B5 Then

                TB_typecomp_5.Text = "Lame d'air"
                TB_typemat_5.Text = "Air"
                TB_ep_5.Text = "0"
                TB_lambda_5.Text = "0,022"

            ElseIf B6 Then

                TB_typecomp_6.Text = "Lame d'air"
                TB_typemat_6.Text = "Air"
                TB_ep_6.Text = "0"
                TB_lambda_6.Text = "0,022"

            ElseIf B7 Then

                TB_typecomp_7.Text = "Lame d'air"
                TB_typemat_7.Text = "Air"
                TB_ep_7.Text = "0"
                TB_lambda_7.Text = "0,022"

            ElseIf B8 Then

                TB_typecomp_8.Text = "Lame d'air"
                TB_typemat_8.Text = "Air"
                TB_ep_8.Text = "0"
                TB_lambda_8.Text = "0,022"

            ElseIf B9 Then

                TB_typecomp_9.Text = "Lame d'air"
                TB_typemat_9.Text = "Air"
                TB_ep_9.Text = "0"
                TB_lambda_9.Text = "0,022"

            End If

            ' Here effacerButtons_10 runs after the fixed values are written; in the picking
            ' branch below, it runs before the copy.
            effacerButtons_10()

            ' The category flags are cleared even though no list was read, so a category chosen
            ' earlier does not carry over to the next pick.
            IsoSelec = False
            StrucPortSelec = False
            HabillageSelec = False

        Else

            ' Dispo True: copy entry 12 from the category list recorded by the flags, using the
            ' same Iso, StrucPort, Habillage priority as Button_21.
            effacerButtons_10()

            If IsoSelec Then

                ' The row again comes from the first True flag among B1 to B9, so the same row
                ' logic applies to both indexes.
                If B1 Then

                    ' Index 12 is fixed for this button. For example, with IsoSelec and B1 True,
                    ' Liste_Iso_Interm(12).TypeMat, .Nom, .Epbase and .lambda fill TB_typecomp_1,
                    ' TB_typemat_1, TB_ep_1 and TB_lambda_1, in that order. The list must have an
                    ' element at index 12 for this to succeed.
                    TB_typecomp_1.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_1.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm(12).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_2.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm(12).lambda
                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_3.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm(12).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_4.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm(12).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_5.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm(12).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_6.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm(12).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_7.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm(12).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_8.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm(12).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_Iso_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(12).Nom
                    TB_ep_9.Text = Liste_Iso_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm(12).lambda

                End If

            ElseIf StrucPortSelec Then

                ' The StrucPort block is reached only when IsoSelec is False, even if
                ' StrucPortSelec and another flag are both True.
                If B1 Then

                    TB_typecomp_1.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_1.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_StrucPort_Interm(12).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_2.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_3.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_4.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_5.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_6.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_7.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_8.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_StrucPort_Interm(12).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_StrucPort_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_StrucPort_Interm(12).Nom
                    TB_ep_9.Text = Liste_StrucPort_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_StrucPort_Interm(12).lambda

                End If

            ElseIf HabillageSelec Then

                ' The Habillage block is reached when both other flags are False, which is the
                ' state Button_21's Dispo False branch leaves behind.
                If B1 Then

                    TB_typecomp_1.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_1.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_1.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_1.Text = Liste_Habillage_Interm(12).lambda


                ElseIf B2 Then

                    TB_typecomp_2.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_2.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_2.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_2.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B3 Then

                    TB_typecomp_3.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_3.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_3.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_3.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B4 Then

                    TB_typecomp_4.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_4.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_4.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_4.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B5 Then

                    TB_typecomp_5.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_5.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_5.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_5.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B6 Then

                    TB_typecomp_6.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_6.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_6.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_6.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B7 Then

                    TB_typecomp_7.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_7.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_7.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_7.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B8 Then

                    TB_typecomp_8.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_8.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_8.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_8.Text = Liste_Habillage_Interm(12).lambda

                ElseIf B9 Then

                    TB_typecomp_9.Text = Liste_Habillage_Interm(12).TypeMat
                    TB_typemat_9.Text = Liste_Habillage_Interm(12).Nom
                    TB_ep_9.Text = Liste_Habillage_Interm(12).Epbase
                    TB_lambda_9.Text = Liste_Habillage_Interm(12).lambda

                End If

            End If

            ' These flags are reset so that a later click in either handler needs a fresh category
            ' choice before it copies anything from a list.
            IsoSelec = False
            StrucPortSelec = False
            HabillageSelec = False

        End If

        ' As in Button_21, Dispo ends True on every path, so this handler's fixed-air branch runs
        ' again only after other code sets Dispo back to False.
        Dispo = True

    End Sub

End Class
