' Fills one of nine component rows from a chosen material list, and checks the thickness and
' conductivity entries of those rows. Bad values are shown by tinting a text box and its two
' labels LightCoral. Button_36_Click reads the category flags ParementSelec, DalleSelec, IsoSelec
' and RevetSelec and the row flags B1 to B9, all set elsewhere. It copies entry 26 of the matching
' list into the chosen row, then clears the category flags. verifepglobal runs the zero-thickness
' checks verifep1 to verifep9 for as many rows as CB_nombre_comp names. The Validated handlers
' rewrite dots to commas, call effschéma, then test the text and set the row's colours to red or
' back to white.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each category block is a separate If, not ElseIf. If more than one category flag is set,
    ''' every matching block writes in turn, and the last one in the order Parement, Dalle, Iso,
    ''' Revet decides what the row shows. Inside a block the row flags form an ElseIf chain, so only
    ''' the first true flag from B1 upward gets filled. With no row flag true, nothing is written,
    ''' but the category flags are still reset at the end.
    ''' </summary>
    Private Sub Button_36_Click(sender As Object, e As EventArgs) Handles Button_36.Click
        Call effacerButtons_10()
        BT_retour.Visible = False

        If ParementSelec Then
            If B1 Then
                ' TypeMat, Nom, Epbase and lambda of the same entry go to the row's typecomp,
                ' typemat, ep and lambda boxes. Setting Text from code does not raise Validated,
                ' so the comma rewrite and the numeric checks of the ep and lambda handlers do not
                ' run on these values.
                TB_typecomp_1.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Parement_Interm(26).Nom
                TB_ep_1.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Parement_Interm(26).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Parement_Interm(26).Nom
                TB_ep_2.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Parement_Interm(26).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Parement_Interm(26).Nom
                TB_ep_3.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Parement_Interm(26).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Parement_Interm(26).Nom
                TB_ep_4.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Parement_Interm(26).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Parement_Interm(26).Nom
                TB_ep_5.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Parement_Interm(26).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Parement_Interm(26).Nom
                TB_ep_6.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Parement_Interm(26).lambda

            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Parement_Interm(26).Nom
                TB_ep_7.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Parement_Interm(26).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Parement_Interm(26).Nom
                TB_ep_8.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Parement_Interm(26).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Parement_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Parement_Interm(26).Nom
                TB_ep_9.Text = Liste_Parement_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Parement_Interm(26).lambda
            End If
        End If
        ' Same copy from entry 26 of the Dalle list. If ParementSelec was also set, this
        ' overwrites what the block above just wrote into the row.
        If DalleSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(26).lambda

            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_9.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Dalle_Interm(26).lambda
            End If
        End If
        ' Same copy from entry 26 of the Iso list, again overwriting any earlier block that
        ' matched.
        If IsoSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(26).Nom
                TB_ep_1.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(26).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(26).Nom
                TB_ep_2.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(26).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(26).Nom
                TB_ep_3.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(26).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(26).Nom
                TB_ep_4.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(26).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(26).Nom
                TB_ep_5.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(26).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(26).Nom
                TB_ep_6.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(26).lambda

            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(26).Nom
                TB_ep_7.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(26).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(26).Nom
                TB_ep_8.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(26).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Iso_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Iso_Interm(26).Nom
                TB_ep_9.Text = Liste_Iso_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Iso_Interm(26).lambda
            End If
        End If
        ' Revet block runs last, so its values win whenever RevetSelec is set together with
        ' another category flag.
        If RevetSelec Then
            If B1 Then
                TB_typecomp_1.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(26).Nom
                TB_ep_1.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(26).lambda
            ElseIf B2 Then
                TB_typecomp_2.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(26).Nom
                TB_ep_2.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(26).lambda
            ElseIf B3 Then
                TB_typecomp_3.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(26).Nom
                TB_ep_3.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(26).lambda
            ElseIf B4 Then
                TB_typecomp_4.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(26).Nom
                TB_ep_4.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(26).lambda
            ElseIf B5 Then
                TB_typecomp_5.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(26).Nom
                TB_ep_5.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(26).lambda
            ElseIf B6 Then
                TB_typecomp_6.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(26).Nom
                TB_ep_6.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(26).lambda

            ElseIf B7 Then
                TB_typecomp_7.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(26).Nom
                TB_ep_7.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(26).lambda
            ElseIf B8 Then
                TB_typecomp_8.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(26).Nom
                TB_ep_8.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(26).lambda
            ElseIf B9 Then
                TB_typecomp_9.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Revet_Interm(26).Nom
                TB_ep_9.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_9.Text = Liste_Revet_Interm(26).lambda
            End If
        End If
        ' Dispo is set and all four category flags are cleared on every click, even when no row
        ' flag matched. A second click without a new category selection therefore writes nothing.
        ' B1 to B9 are left unchanged.
        Dispo = True
        ParementSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
    End Sub
    ''' <summary>
    ''' Only the exact text "0" is flagged. "0,0", "00", " 0" and an empty box all pass. It only
    ''' ever applies the red tint; the white reset comes from TB_ep_1_validated once a valid number
    ''' is entered. It returns no value, and callers use it as a statement.
    ''' </summary>
    Function verifep1()

        If TB_ep_1.Text = "0" Then
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Same exact-"0" test as verifep1, applied to the row 2 controls.
    ''' </summary>
    Function verifep2()

        If TB_ep_2.Text = "0" Then
            TB_ep_2.BackColor = Color.LightCoral
            LB_ep_2.BackColor = Color.LightCoral
            LB_epunit_2.BackColor = Color.LightCoral
        End If
    End Function
    Function verifep3()

        If TB_ep_3.Text = "0" Then
            TB_ep_3.BackColor = Color.LightCoral
            LB_ep_3.BackColor = Color.LightCoral
            LB_epunit_3.BackColor = Color.LightCoral
        End If
    End Function
    Function verifep4()

        If TB_ep_4.Text = "0" Then
            TB_ep_4.BackColor = Color.LightCoral
            LB_ep_4.BackColor = Color.LightCoral
            LB_epunit_4.BackColor = Color.LightCoral
        End If
    End Function
    Function verifep5()

        If TB_ep_5.Text = "0" Then
            TB_ep_5.BackColor = Color.LightCoral
            LB_ep_5.BackColor = Color.LightCoral
            LB_epunit_5.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 6 check; each row has its own copy, so a change to the rule must be made in all nine
    ''' functions.
    ''' </summary>
    Function verifep6()

        If TB_ep_6.Text = "0" Then
            TB_ep_6.BackColor = Color.LightCoral
            LB_ep_6.BackColor = Color.LightCoral
            LB_epunit_6.BackColor = Color.LightCoral
        End If
    End Function
    Function verifep7()

        If TB_ep_7.Text = "0" Then
            TB_ep_7.BackColor = Color.LightCoral
            LB_ep_7.BackColor = Color.LightCoral
            LB_epunit_7.BackColor = Color.LightCoral
        End If
    End Function
    Function verifep8()

        If TB_ep_8.Text = "0" Then
            TB_ep_8.BackColor = Color.LightCoral
            LB_ep_8.BackColor = Color.LightCoral
            LB_epunit_8.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 9 check, reached only when the combo reads nine components.
    ''' </summary>
    Function verifep9()

        If TB_ep_9.Text = "0" Then
            TB_ep_9.BackColor = Color.LightCoral
            LB_ep_9.BackColor = Color.LightCoral
            LB_epunit_9.BackColor = Color.LightCoral
        End If
    End Function

    ''' <summary>
    ''' The row count comes from the combo text, matched exactly. For N components, rows 1 to N are
    ''' checked in order. For example, "_ 3 composants _" runs verifep1, verifep2 and verifep3 and
    ''' leaves rows 4 to 9 untouched. Any other text, including an empty selection, checks no row.
    ''' Rows are only tinted here, never cleared, so a red mark left on a row now beyond N stays.
    ''' </summary>
    Function verifepglobal()

        Select Case CB_nombre_comp.Text
            Case "_ 1 composant _"
                Call verifep1()
            Case "_ 2 composants _"
                Call verifep1()
                Call verifep2()
            Case "_ 3 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
            Case "_ 4 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
            Case "_ 5 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
                Call verifep5()
            Case "_ 6 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
                Call verifep5()
                Call verifep6()
            Case "_ 7 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
                Call verifep5()
                Call verifep6()
                Call verifep7()
            Case "_ 8 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
                Call verifep5()
                Call verifep6()
                Call verifep7()
                Call verifep8()
            Case "_ 9 composants _"
                Call verifep1()
                Call verifep2()
                Call verifep3()
                Call verifep4()
                Call verifep5()
                Call verifep6()
                Call verifep7()
                Call verifep8()
                Call verifep9()
        End Select
    End Function

    ''' <summary>
    ''' The dot-to-comma rewrite comes first, so the numeric test and any later reader of the box
    ''' see a comma decimal: "0.2" becomes "0,2". IsNumeric then judges that text under the current
    ''' culture. effschéma is called before the test, whatever its outcome.
    ''' </summary>
    Private Sub TB_ep_1_validated(sender As Object, e As EventArgs) Handles TB_ep_1.Validated
        TB_ep_1.Text = Replace(TB_ep_1.Text, ".", ",")
        Call effschéma()

        ' An empty box fails IsNumeric and is reported as invalid. Or evaluates both sides, and
        ' neither side throws on these inputs.
        If TB_ep_1.Text Is Nothing Or Not (IsNumeric(TB_ep_1.Text)) Then
            MsgBox("la valeur de l'épaisseur à la ligne 1 est invalide")
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral
        Else
            ' A valid number resets all three controls to white. This undoes a red tint from an
            ' earlier failure or from verifep1, which has no reset of its own.
            TB_ep_1.BackColor = Color.White
            LB_ep_1.BackColor = Color.White
            LB_epunit_1.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Same normalisation and numeric test as the thickness handler, plus a check that refuses a
    ''' conductivity of zero.
    ''' </summary>
    Private Sub TB_lambda_1_validated(sender As Object, e As EventArgs) Handles TB_lambda_1.Validated

        TB_lambda_1.Text = Replace(TB_lambda_1.Text, ".", ",")
        Call effschéma()

        If TB_lambda_1.Text Is Nothing Or Not (IsNumeric(TB_lambda_1.Text)) Then
            MsgBox("la valeur de la conductivité à la ligne 1 est invalide")
            TB_lambda_1.BackColor = Color.LightCoral
            LB_lambda_1.BackColor = Color.LightCoral
            LB_lambdaunit_1.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_1.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_1.BackColor = Color.LightCoral
            LB_lambda_1.BackColor = Color.LightCoral
            LB_lambdaunit_1.BackColor = Color.LightCoral
        Else
            ' Reached only with a numeric, non-zero value, which clears any earlier red tint on
            ' the row 1 conductivity controls.
            TB_lambda_1.BackColor = Color.White
            LB_lambda_1.BackColor = Color.White
            LB_lambdaunit_1.BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Assigning Text here raises TextChanged again. The nested call finds no dot left to replace
    ''' but the unit's, which is put back.
    ''' Each rewrite of Text also moves the caret, even while the user is still typing.
    ''' </summary>
    Private Sub TB_Rcomp_1_TextChanged(sender As Object, e As EventArgs) Handles TB_Rcomp_1.TextChanged
        ' Example: typing "0.25 m².K/W" gives "0,25 m²,K/W" after the first Replace and "0,25
        ' m².K/W" after the second.
        TB_Rcomp_1.Text = TB_Rcomp_1.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 2 copy of TB_ep_1_validated. Only the control names and the row number in the message
    ''' differ.
    ''' </summary>
    Private Sub TB_ep_2_validated(sender As Object, e As EventArgs) Handles TB_ep_2.Validated
        TB_ep_2.Text = Replace(TB_ep_2.Text, ".", ",")
        Call effschéma()

        ' The message names row 2 so the user can tell which of the nine thickness boxes failed.
        If TB_ep_2.Text Is Nothing Or Not (IsNumeric(TB_ep_2.Text)) Then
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
    ''' Same rules as row 1: a zero value is refused after the numeric test passes.
    ''' </summary>
    Private Sub TB_lambda_2_validated(sender As Object, e As EventArgs) Handles TB_lambda_2.Validated

        TB_lambda_2.Text = Replace(TB_lambda_2.Text, ".", ",")
        Call effschéma()

        ' CDbl below is evaluated only when this test fails, which keeps non-numeric text away
        ' from it.
        If TB_lambda_2.Text Is Nothing Or Not (IsNumeric(TB_lambda_2.Text)) Then
            MsgBox("la valeur de la conductivité à la ligne 2 est invalide")
            TB_lambda_2.BackColor = Color.LightCoral
            LB_lambda_2.BackColor = Color.LightCoral
            LB_lambdaunit_2.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_2.Text) = 0 Then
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
    ''' Same two-step rewrite as row 1. The second Replace puts back the dot in the unit that the
    ''' first Replace turned into a comma.
    ''' </summary>
    Private Sub TB_Rcomp_2_TextChanged(sender As Object, e As EventArgs) Handles TB_Rcomp_2.TextChanged
        TB_Rcomp_2.Text = TB_Rcomp_2.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 3 version of the thickness handler. Each row has its own handler and its own verifep
    ''' function, so a change to the validation rule must be repeated in every copy.
    ''' </summary>
    Private Sub TB_ep_3_validated(sender As Object, e As EventArgs) Handles TB_ep_3.Validated
        TB_ep_3.Text = Replace(TB_ep_3.Text, ".", ",")
        Call effschéma()

        ' Same empty-or-non-numeric test as rows 1 and 2. Zero passes here and is caught only by
        ' verifep3 through verifepglobal.
        If TB_ep_3.Text Is Nothing Or Not (IsNumeric(TB_ep_3.Text)) Then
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
End Class
