' Fills and checks a form with nine numbered component rows, each holding type, material,
' thickness and conductivity boxes. A button copies entry 26 of one of three material lists into a
' single row, and per-row Validated handlers check the thickness and conductivity boxes after the
' user edits them. Both the choice of list and the choice of row come from form-level flags; the
' button clears the list flags after each click. The validation handlers turn a dot into a comma,
' then paint the box and its two labels LightCoral on bad input or White on good input. The
' verifep functions separately paint rows whose thickness is exactly "0", and verifepglobal runs
' them for as many rows as the component-count combo box names.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' effacerButtons_10 runs first and BT_retour is hidden. Then the list is chosen by the first
    ''' True flag, in the order IsoSelec, StrucPortSelec, HabillageSelec, and the row by the first
    ''' True among B1 to B9. When two list flags are set, the earlier one wins, so the code does not
    ''' enforce the "one and only one" rule in the comment below. Only entry 26 of the chosen list
    ''' is read. Its TypeMat, Nom, Epbase and lambda go into the row's type, material, thickness and
    ''' conductivity boxes.
    ''' </summary>
    Private Sub Button_36_Click(sender As Object, e As EventArgs) Handles Button_36.Click

        effacerButtons_10()

        BT_retour.Visible = False

        'Rempli les ligne avec les isolants de base uniquement si on a choisis un isolant et un seul :

        If IsoSelec = True Then
            If B1 = True Then
                ' Writing Text from code does not raise Validated, so a copied thickness or
                ' conductivity is not turned from dot to comma or checked until the user enters
                ' and leaves that box.
                TB_typecomp_1.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(26).Nom
                TB_ep_1.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(26).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(26).Nom
                TB_ep_2.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(26).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(26).Nom
                TB_ep_3.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(26).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(26).Nom
                TB_ep_4.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(26).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(26).Nom
                TB_ep_5.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(26).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(26).Nom
                TB_ep_6.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(26).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(26).Nom
                TB_ep_7.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(26).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(26).Nom
                TB_ep_8.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(26).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(26).Nom
                TB_ep_9.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(26).lambda

            End If
        ElseIf StrucPortSelec = True Then
            ' Reached only when IsoSelec is False. The row mapping matches the insulation branch,
            ' but entry 26 is read from Liste_StrucPort_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_1.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_1.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_2.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_2.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_3.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_3.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_4.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_4.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_5.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_5.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_6.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_6.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_7.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_7.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_8.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_8.Text = Liste_StrucPort_Interm(26).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_StrucPort_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_StrucPort_Interm(26).Nom
                TB_ep_9.Text = Liste_StrucPort_Interm(26).Epbase
                TB_lambda_9.Text = Liste_StrucPort_Interm(26).lambda

            End If
        ElseIf HabillageSelec = True Then
            ' Reached only when IsoSelec and StrucPortSelec are both False. The row mapping is the
            ' same, and entry 26 is read from Liste_Habillage_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_1.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_2.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_3.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_4.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_5.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_6.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_7.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_8.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Habillage_Interm(26).lambda

            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Habillage_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Habillage_Interm(26).Nom
                TB_ep_9.Text = Liste_Habillage_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Habillage_Interm(26).lambda

            End If

        End If
        ' The three list flags are cleared on every click, even one where no row flag was True and
        ' nothing was written. A later click fills nothing until other code sets one of these
        ' flags again.
        IsoSelec = False
        StrucPortSelec = False
        HabillageSelec = False

        ' Dispo becomes True after every click, including one that filled no row.
        Dispo = True

    End Sub
    ''' <summary>
    ''' Paints row 1 when its thickness text is exactly "0": the box and its two labels turn
    ''' LightCoral. Text such as "0,0" or "00" does not match. Nothing is reset to White here, so
    ''' the highlight stays until TB_ep_1_validated accepts a numeric value. The function has no
    ''' declared type and returns Nothing, so callers get no result.
    ''' </summary>
    Function verifep1()
        If TB_ep_1.Text = "0" Then
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral
        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Row 2 version of verifep1, with the same exact "0" text match, and it only ever sets
    ''' LightCoral.
    ''' </summary>
    Function verifep2()
        If TB_ep_2.Text = "0" Then
            TB_ep_2.BackColor = Color.LightCoral
            LB_ep_2.BackColor = Color.LightCoral
            LB_epunit_2.BackColor = Color.LightCoral

        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Row 3 version of verifep1. The colour set here is cleared only by TB_ep_3_validated.
    ''' </summary>
    Function verifep3()
        If TB_ep_3.Text = "0" Then
            TB_ep_3.BackColor = Color.LightCoral
            LB_ep_3.BackColor = Color.LightCoral
            LB_epunit_3.BackColor = Color.LightCoral

        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Row 4 version of verifep1, comparing the raw text with "0".
    ''' </summary>
    Function verifep4()

        If TB_ep_4.Text = "0" Then
            TB_ep_4.BackColor = Color.LightCoral
            LB_ep_4.BackColor = Color.LightCoral
            LB_epunit_4.BackColor = Color.LightCoral
        End If


        Return Nothing
    End Function
    Function verifep5()

        If TB_ep_5.Text = "0" Then
            TB_ep_5.BackColor = Color.LightCoral
            LB_ep_5.BackColor = Color.LightCoral
            LB_epunit_5.BackColor = Color.LightCoral
        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Row 6 version of verifep1. Rows 5 to 9 have no Validated handlers here, so their White reset
    ''' is not in this part of the class.
    ''' </summary>
    Function verifep6()
        If TB_ep_6.Text = "0" Then
            TB_ep_6.BackColor = Color.LightCoral
            LB_ep_6.BackColor = Color.LightCoral
            LB_epunit_6.BackColor = Color.LightCoral
        End If


        Return Nothing
    End Function
    Function verifep7()
        If TB_ep_7.Text = "0" Then
            TB_ep_7.BackColor = Color.LightCoral
            LB_ep_7.BackColor = Color.LightCoral
            LB_epunit_7.BackColor = Color.LightCoral

        End If


        Return Nothing
    End Function
    Function verifep8()
        If TB_ep_8.Text = "0" Then
            TB_ep_8.BackColor = Color.LightCoral
            LB_ep_8.BackColor = Color.LightCoral
            LB_epunit_8.BackColor = Color.LightCoral

        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Row 9 version of verifep1, called only by the nine-component case of verifepglobal.
    ''' </summary>
    Function verifep9()
        If TB_ep_9.Text = "0" Then
            TB_ep_9.BackColor = Color.LightCoral
            LB_ep_9.BackColor = Color.LightCoral
            LB_epunit_9.BackColor = Color.LightCoral

        End If


        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the thickness check on rows 1 to N, where N comes from the text of CB_nombre_comp. For
    ''' example, "_ 3 composants _" checks rows 1, 2 and 3 and leaves rows 4 to 9 untouched. The
    ''' match is exact, underscores and spaces included, so any other text, an empty box among them,
    ''' checks no row. Returns Nothing.
    ''' </summary>
    Function verifepglobal()
        Dim a As String = CB_nombre_comp.Text


        ' Compares the combo box's display text, not its selected index. If the item strings
        ' change, these Case labels must change with them.
        Select Case a


            ' Uses the singular "composant"; every other case uses the plural "composants".
            Case "_ 1 composant _"
                verifep1()


            Case "_ 2 composants _"
                verifep1()
                verifep2()


            Case "_ 3 composants _"
                verifep1()
                verifep2()
                verifep3()

            Case "_ 4 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()

            Case "_ 5 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()

            Case "_ 6 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()

            Case "_ 7 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
                verifep7()

            Case "_ 8 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
                verifep7()
                verifep8()

            Case "_ 9 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
                verifep7()
                verifep8()
                verifep9()

        End Select

        Return Nothing
    End Function
    ''' <summary>
    ''' Runs after row 1's thickness box loses focus and passes validation. effschéma is called
    ''' first. Then a typed dot becomes a comma, so IsNumeric reads a comma decimal separator under
    ''' the current culture; for example "0.2" becomes "0,2".
    ''' </summary>
    Private Sub TB_ep_1_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_ep_1.Validated
        effschéma()
        TB_ep_1.Text = Replace(TB_ep_1.Text, ".", ",")

        ' An empty box lands here because IsNumeric rejects empty text. A zero thickness passes
        ' this test and turns the row White; only the verifep functions paint zero.
        If TB_ep_1.Text Is Nothing Or Not IsNumeric(TB_ep_1.Text) Then
            MsgBox("la valeur de l'épaisseur à la ligne 1 est invalide")
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral

        Else
            ' Valid input resets all three controls to White. This also clears a LightCoral left
            ' by verifep1 or by an earlier failed entry.
            TB_ep_1.BackColor = Color.White
            LB_ep_1.BackColor = Color.White
            LB_epunit_1.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the thickness handler, with one more rule: the conductivity must be numeric and
    ''' not zero. For example, "0.035" becomes "0,035" and passes, "abc" gets the invalid-value
    ''' message, and "0.0" gets the zero-conductivity message.
    ''' </summary>
    Private Sub TB_lambda_1_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_lambda_1.Validated
        effschéma()

        TB_lambda_1.Text = Replace(TB_lambda_1.Text, ".", ",")

        If TB_lambda_1.Text Is Nothing Or Not IsNumeric(TB_lambda_1.Text) Then
            MsgBox("la valeur de la conductivité à la ligne 1 est invalide")
            TB_lambda_1.BackColor = Color.LightCoral
            LB_lambda_1.BackColor = Color.LightCoral
            LB_lambdaunit_1.BackColor = Color.LightCoral

        ElseIf CDbl(TB_lambda_1.Text) = 0 Then
            ' Reached for any numeric zero, "0" or "0,0" alike.
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_1.BackColor = Color.LightCoral
            LB_lambda_1.BackColor = Color.LightCoral
            LB_lambdaunit_1.BackColor = Color.LightCoral


        Else
            ' Only text that is numeric and non-zero reaches this branch and restores the three
            ' controls to White.
            TB_lambda_1.BackColor = Color.White
            LB_lambda_1.BackColor = Color.White
            LB_lambdaunit_1.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Changing Text here raises TextChanged again. The nested call changes nothing (the unit
    ''' "m².K/W" keeps its dot), so the text settles after one extra pass. String.Replace gives ""
    ''' for an empty box, where the Visual Basic Replace gives Nothing, which Mono takes for a new
    ''' text and so raises TextChanged without end.
    ''' </summary>
    Private Sub TB_Rcomp_1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TB_Rcomp_1.TextChanged
        ' For example, "0.25 m².K/W" first becomes "0,25 m²,K/W", and the second Replace restores
        ' the unit to give "0,25 m².K/W".
        TB_Rcomp_1.Text = TB_Rcomp_1.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 2 copy of the row 1 thickness handler. Only the controls and the row number in the
    ''' message differ.
    ''' </summary>
    Private Sub TB_ep_2_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_ep_2.Validated
        effschéma()

        TB_ep_2.Text = Replace(TB_ep_2.Text, ".", ",")

        ' A box emptied by the user fails here and is painted LightCoral, since IsNumeric rejects
        ' empty text.
        If TB_ep_2.Text Is Nothing Or Not IsNumeric(TB_ep_2.Text) Then
            MsgBox("la valeur de l'épaisseur à la ligne 2 est invalide")
            TB_ep_2.BackColor = Color.LightCoral
            LB_ep_2.BackColor = Color.LightCoral
            LB_epunit_2.BackColor = Color.LightCoral

        Else
            TB_ep_2.BackColor = Color.White
            LB_ep_2.BackColor = Color.White
            LB_epunit_2.BackColor = Color.White

        End If

    End Sub

    ''' <summary>
    ''' Row 2 conductivity check, with the same three outcomes as row 1: not numeric, numeric zero,
    ''' or valid.
    ''' </summary>
    Private Sub TB_lambda_2_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_lambda_2.Validated
        effschéma()
        TB_lambda_2.Text = Replace(TB_lambda_2.Text, ".", ",")

        If TB_lambda_2.Text Is Nothing Or Not IsNumeric(TB_lambda_2.Text) Then
            MsgBox("la valeur de la conductivité à la ligne 2 est invalide")
            TB_lambda_2.BackColor = Color.LightCoral
            LB_lambda_2.BackColor = Color.LightCoral
            LB_lambdaunit_2.BackColor = Color.LightCoral

        ElseIf CDbl(TB_lambda_2.Text) = 0 Then
            ' This branch relies on the IsNumeric test above having accepted the text, so CDbl
            ' converts it. "0" and "0,0" both convert to 0 and come here.
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_2.BackColor = Color.LightCoral
            LB_lambda_2.BackColor = Color.LightCoral
            LB_lambdaunit_2.BackColor = Color.LightCoral


        Else
            TB_lambda_2.BackColor = Color.White
            LB_lambda_2.BackColor = Color.White
            LB_lambdaunit_2.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Row 2 version of the row 1 unit-preserving rewrite. Assigning Text raises TextChanged once
    ''' more, and the second pass changes nothing.
    ''' </summary>
    Private Sub TB_Rcomp_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TB_Rcomp_2.TextChanged
        TB_Rcomp_2.Text = TB_Rcomp_2.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 3 thickness handler. A zero value is accepted here and only painted by verifep3.
    ''' </summary>
    Private Sub TB_ep_3_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_ep_3.Validated
        effschéma()
        TB_ep_3.Text = Replace(TB_ep_3.Text, ".", ",")

        If TB_ep_3.Text Is Nothing Or Not IsNumeric(TB_ep_3.Text) Then
            MsgBox("la valeur de l'épaisseur à la ligne 3 est invalide")
            TB_ep_3.BackColor = Color.LightCoral
            LB_ep_3.BackColor = Color.LightCoral
            LB_epunit_3.BackColor = Color.LightCoral

        Else
            TB_ep_3.BackColor = Color.White
            LB_ep_3.BackColor = Color.White
            LB_epunit_3.BackColor = Color.White

        End If

    End Sub

    ''' <summary>
    ''' Row 3 conductivity handler. It turns a dot into a comma before both the numeric test and the
    ''' zero test.
    ''' </summary>
    Private Sub TB_lambda_3_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_lambda_3.Validated
        effschéma()
        TB_lambda_3.Text = Replace(TB_lambda_3.Text, ".", ",")

        If TB_lambda_3.Text Is Nothing Or Not IsNumeric(TB_lambda_3.Text) Then
            MsgBox("la valeur de la conductivité à la ligne 3 est invalide")
            TB_lambda_3.BackColor = Color.LightCoral
            LB_lambda_3.BackColor = Color.LightCoral
            LB_lambdaunit_3.BackColor = Color.LightCoral

        ElseIf CDbl(TB_lambda_3.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_3.BackColor = Color.LightCoral
            LB_lambda_3.BackColor = Color.LightCoral
            LB_lambdaunit_3.BackColor = Color.LightCoral


        Else
            TB_lambda_3.BackColor = Color.White
            LB_lambda_3.BackColor = Color.White
            LB_lambdaunit_3.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Row 3 version of the comma rewrite, which keeps the dot inside "m².K/W".
    ''' </summary>
    Private Sub TB_Rcomp_3_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TB_Rcomp_3.TextChanged
        TB_Rcomp_3.Text = TB_Rcomp_3.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 4 thickness handler, with the same order of steps: effschéma, dot to comma, then colour
    ''' by IsNumeric.
    ''' </summary>
    Private Sub TB_ep_4_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_ep_4.Validated
        effschéma()

        TB_ep_4.Text = Replace(TB_ep_4.Text, ".", ",")

        If TB_ep_4.Text Is Nothing Or Not IsNumeric(TB_ep_4.Text) Then
            MsgBox("la valeur de l'épaisseur à la ligne 4 est invalide")
            TB_ep_4.BackColor = Color.LightCoral
            LB_ep_4.BackColor = Color.LightCoral
            LB_epunit_4.BackColor = Color.LightCoral

        Else
            TB_ep_4.BackColor = Color.White
            LB_ep_4.BackColor = Color.White
            LB_epunit_4.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' Row 4 conductivity handler. Non-numeric text and numeric zero each show their own message
    ''' and both paint LightCoral.
    ''' </summary>
    Private Sub TB_lambda_4_validated(ByVal sender As Object, ByVal e As EventArgs) Handles TB_lambda_4.Validated
        effschéma()
        TB_lambda_4.Text = Replace(TB_lambda_4.Text, ".", ",")

        If TB_lambda_4.Text Is Nothing Or Not IsNumeric(TB_lambda_4.Text) Then
            MsgBox("la valeur de la conductivité à la ligne 4 est invalide")
            TB_lambda_4.BackColor = Color.LightCoral
            LB_lambda_4.BackColor = Color.LightCoral
            LB_lambdaunit_4.BackColor = Color.LightCoral

        ElseIf CDbl(TB_lambda_4.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_4.BackColor = Color.LightCoral
            LB_lambda_4.BackColor = Color.LightCoral
            LB_lambdaunit_4.BackColor = Color.LightCoral


        Else
            ' White is restored only for a numeric, non-zero conductivity, which clears any
            ' earlier LightCoral on this row.
            TB_lambda_4.BackColor = Color.White
            LB_lambda_4.BackColor = Color.White
            LB_lambdaunit_4.BackColor = Color.White

        End If
    End Sub

End Class
