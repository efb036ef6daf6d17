' Fills component rows from a chosen material entry and checks the numbers typed into the form's
' entry boxes. Button_36_Click reads form-level flags to pick a source list and a target row. It
' copies entry 26 of that list into the row's text boxes, then resets the category flags. The
' Validated handlers turn dots into commas, call effschéma and colour each box and its labels
' light coral or white after a numeric test. verifepglobal uses the component count chosen in
' CB_nombre_comp to decide how many verifepN checks run, and each check flags a thickness box
' holding exactly "0". The selection flags (ChapeSelec, DalleSelec, IsoSelec, RevetSelec,
' SolSelec, B1 to B9) are state shared with the code that sets them before this button is clicked.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills at most one row per click, always from index 26 of one list. Setting Text from code
    ''' does not raise Validated, so none of the comma replacement or numeric checks below run on
    ''' the copied values.
    ''' </summary>
    Private Sub Button_36_Click(sender As System.Object, e As System.EventArgs) Handles Button_36.Click
        effacerButtons_10()
        BT_retour.Visible = False

        ' Categories are tested in a fixed order: Chape, Dalle, Iso, Revet, then Sol. The first
        ' flag found true decides the source list, so if two category flags are set, the later
        ' ones are ignored. If none is set, no box changes, but the flag reset at the end still
        ' runs.
        If ChapeSelec = True Then
            ' Row flags are tested from B1 upward, and only the first true one is filled. For
            ' example, with B3 and B5 both true, only row 3 receives the entry and row 5 keeps its
            ' text.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(26).Nom
                TB_ep_1.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(26).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(26).Nom
                TB_ep_2.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(26).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(26).Nom
                TB_ep_3.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(26).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(26).Nom
                TB_ep_4.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(26).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(26).Nom
                TB_ep_5.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(26).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(26).Nom
                TB_ep_6.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(26).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(26).Nom
                TB_ep_7.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(26).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(26).Nom
                TB_ep_8.Text = Liste_Chape_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(26).lambda
            End If

        ElseIf DalleSelec = True Then
            ' Same row mapping as the Chape branch, with the source switched to
            ' Liste_Dalle_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(26).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(26).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(26).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Same row mapping again, reading from Liste_Iso_Interm.
            If B1 = True Then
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
            End If
        ElseIf RevetSelec = True Then
            ' Same row mapping again, reading from Liste_Revet_Interm.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(26).Nom
                TB_ep_1.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(26).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(26).Nom
                TB_ep_2.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(26).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(26).Nom
                TB_ep_3.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(26).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(26).Nom
                TB_ep_4.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(26).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(26).Nom
                TB_ep_5.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(26).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(26).Nom
                TB_ep_6.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(26).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(26).Nom
                TB_ep_7.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(26).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(26).Nom
                TB_ep_8.Text = Liste_Revet_Interm(26).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(26).lambda
            End If
        ElseIf SolSelec = True Then
            ' The Sol branch differs from the others. It has no row 1 case and adds a row 9 case,
            ' and it copies no thickness, so TB_ep_N keeps whatever it held. With SolSelec and
            ' only B1 true, nothing is copied.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_2.Text = Liste_Sol_Interm(26).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(26).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(26).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(26).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(26).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(26).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(26).lambda
            ElseIf B9 = True Then
                TB_typecomp_9.Text = Liste_Sol_Interm(26).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(26).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(26).lambda
            End If
        End If
        ' Runs whether or not a row was filled. After it, a second click copies nothing until some
        ' code sets a category flag again. The row flags B1 to B9 are not cleared here, so they
        ' carry over to the next selection.
        Dispo = True
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = False

    End Sub

    ''' <summary>
    ''' Although named TextChanged, this handler is bound to Validated, so it runs only when focus
    ''' leaves the box and validation has passed. Dots are replaced before the numeric test, so
    ''' "0.2" is judged as "0,2".
    ''' </summary>
    Private Sub TB_Emur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Emur.Validated
        TB_Emur.Text = Replace(TB_Emur.Text, ".", ",")
        effschéma()

        ' Or evaluates both sides, so IsNumeric is always called. An empty box fails IsNumeric,
        ' which means clearing the wall thickness shows the message and turns the box red.
        If TB_Emur.Text Is Nothing Or IsNumeric(TB_Emur.Text) = False Then
            MsgBox("la valeur de l'épaisseur de mur est invalide")
            TB_Emur.BackColor = Color.LightCoral
            LB_emur.BackColor = Color.LightCoral
            LB_emur_unit.BackColor = Color.LightCoral
        Else
            ' A later valid entry turns the box white again, undoing an earlier red marking. This
            ' is the only place that clears it.
            TB_Emur.BackColor = Color.White
            LB_emur.BackColor = Color.White
            LB_emur_unit.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Same replace, check and colour pattern as the wall thickness, but with a generic message
    ''' that does not name the field.
    ''' </summary>
    Private Sub TB_Box1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Box1.Validated
        TB_Box1.Text = Replace(TB_Box1.Text, ".", ",")
        effschéma()

        If TB_Box1.Text Is Nothing Or IsNumeric(TB_Box1.Text) = False Then
            MsgBox("la valeur de la valeur renseignée est invalide")
            TB_Box1.BackColor = Color.LightCoral
            LB_box1.BackColor = Color.LightCoral
            LB_box1_unit.BackColor = Color.LightCoral
        Else
            TB_Box1.BackColor = Color.White
            LB_box1.BackColor = Color.White
            LB_box1_unit.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TB_Box1, applied to the second free box and its two labels.
    ''' </summary>
    Private Sub TB_Box2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Box2.Validated
        TB_Box2.Text = Replace(TB_Box2.Text, ".", ",")
        effschéma()

        If TB_Box2.Text Is Nothing Or IsNumeric(TB_Box2.Text) = False Then
            MsgBox("la valeur de la valeur renseignée est invalide")
            TB_Box2.BackColor = Color.LightCoral
            LB_box2.BackColor = Color.LightCoral
            LB_box2_unit.BackColor = Color.LightCoral
        Else
            TB_Box2.BackColor = Color.White
            LB_box2.BackColor = Color.White
            LB_box2_unit.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Marks row 1 only when the text is exactly "0". Text such as "0,0", "00" or " 0" is left
    ''' unmarked. It never sets the colour back to white; TB_ep_1_validated does that. Declared
    ''' without a return type, it returns Object and yields Nothing, since no value is assigned.
    ''' </summary>
    Function verifep1()
        If TB_ep_1.Text = "0" Then
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 2 version of the zero-thickness check, with the same exact "0" match and no reset.
    ''' </summary>
    Function verifep2()
        If TB_ep_2.Text = "0" Then
            TB_ep_2.BackColor = Color.LightCoral
            LB_ep_2.BackColor = Color.LightCoral
            LB_epunit_2.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 3 version, same rule.
    ''' </summary>
    Function verifep3()
        If TB_ep_3.Text = "0" Then
            TB_ep_3.BackColor = Color.LightCoral
            LB_ep_3.BackColor = Color.LightCoral
            LB_epunit_3.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 4 version, same rule.
    ''' </summary>
    Function verifep4()
        If TB_ep_4.Text = "0" Then
            TB_ep_4.BackColor = Color.LightCoral
            LB_ep_4.BackColor = Color.LightCoral
            LB_epunit_4.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 5 version, same rule.
    ''' </summary>
    Function verifep5()
        If TB_ep_5.Text = "0" Then
            TB_ep_5.BackColor = Color.LightCoral
            LB_ep_5.BackColor = Color.LightCoral
            LB_epunit_5.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 6 version, same rule.
    ''' </summary>
    Function verifep6()
        If TB_ep_6.Text = "0" Then
            TB_ep_6.BackColor = Color.LightCoral
            LB_ep_6.BackColor = Color.LightCoral
            LB_epunit_6.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 7 version, same rule.
    ''' </summary>
    Function verifep7()
        If TB_ep_7.Text = "0" Then
            TB_ep_7.BackColor = Color.LightCoral
            LB_ep_7.BackColor = Color.LightCoral
            LB_epunit_7.BackColor = Color.LightCoral
        End If
    End Function
    ''' <summary>
    ''' Row 8 is the highest row with a thickness check, so a ninth thickness row is never checked
    ''' here.
    ''' </summary>
    Function verifep8()
        If TB_ep_8.Text = "0" Then
            TB_ep_8.BackColor = Color.LightCoral
            LB_ep_8.BackColor = Color.LightCoral
            LB_epunit_8.BackColor = Color.LightCoral
        End If
    End Function


    ''' <summary>
    ''' Checks one row fewer than the chosen count. For example, "_ 5 composants _" runs verifep1 to
    ''' verifep4. The match is exact on the combo text, underscores and spaces included, so any
    ''' other text, including an empty box, runs no check. It only adds red marks and returns
    ''' Nothing.
    ''' </summary>
    Function verifepglobal()
        Select Case CB_nombre_comp.Text
            Case "_ 2 composants _"
                verifep1()
            Case "_ 3 composants _"
                verifep1()
                verifep2()
            Case "_ 4 composants _"
                verifep1()
                verifep2()
                verifep3()
            Case "_ 5 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
            Case "_ 6 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
            Case "_ 7 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
            Case "_ 8 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
                verifep7()
            Case "_ 9 composants _"
                verifep1()
                verifep2()
                verifep3()
                verifep4()
                verifep5()
                verifep6()
                verifep7()
                verifep8()
        End Select
    End Function

    ''' <summary>
    ''' Dots are replaced before effschéma runs and before the numeric test. A thickness of 0 is
    ''' numeric, so it passes here and is painted white. Only verifep1 flags it as zero.
    ''' </summary>
    Private Sub TB_ep_1_validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_ep_1.Validated
        TB_ep_1.Text = Replace(TB_ep_1.Text, ".", ",")
        effschéma()

        ' An empty or non-numeric thickness shows the message and paints the box and both labels
        ' red. The red stays until a later valid entry turns them white.
        If TB_ep_1.Text Is Nothing Or IsNumeric(TB_ep_1.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 1 est invalide")
            TB_ep_1.BackColor = Color.LightCoral
            LB_ep_1.BackColor = Color.LightCoral
            LB_epunit_1.BackColor = Color.LightCoral
        Else
            TB_ep_1.BackColor = Color.White
            LB_ep_1.BackColor = Color.White
            LB_epunit_1.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' A conductivity has two failure paths: non-numeric text and a value of zero. Both use
    ''' the same red marking, and each shows its own message.
    ''' </summary>
    Private Sub TB_lambda_1_validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_lambda_1.Validated
        ' Unlike the row 1 thickness handler, effschéma runs before the dot replacement, so it
        ' sees the text as typed.
        effschéma()

        ' The replacement comes before both IsNumeric and CDbl, so "0.5" is tested and converted
        ' as "0,5". The conversion only runs on text that passed IsNumeric.
        TB_lambda_1.Text = Replace(TB_lambda_1.Text, ".", ",")
        If TB_lambda_1.Text Is Nothing Or IsNumeric(TB_lambda_1.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 1 est invalide")
            TB_lambda_1.BackColor = Color.LightCoral
            LB_lambda_1.BackColor = Color.LightCoral
            LB_lambdaunit_1.BackColor = Color.LightCoral
        Else
            ' Any numeric zero, such as "0" or "0,00", is rejected as a zero conductivity.
            If CDbl(TB_lambda_1.Text) = 0 Then
                MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
                TB_lambda_1.BackColor = Color.LightCoral
                LB_lambda_1.BackColor = Color.LightCoral
                LB_lambdaunit_1.BackColor = Color.LightCoral
            Else
                TB_lambda_1.BackColor = Color.White
                LB_lambda_1.BackColor = Color.White
                LB_lambdaunit_1.BackColor = Color.White
            End If
        End If
    End Sub


    Private Sub TB_Rcomp_1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TB_Rcomp_1.TextChanged
        ' Assigning Text here raises TextChanged again. The second pass finds no dot left but the
        ' unit's, which is put back, so the text stays the same and the repetition ends after one
        ' round.
        TB_Rcomp_1.Text = TB_Rcomp_1.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Mirrors TB_ep_1_validated for row 2, except that effschéma is called before the dots are
    ''' replaced. The numeric test still sees the comma form. As in row 1, a zero thickness passes
    ''' and is turned white.
    ''' </summary>
    Private Sub TB_ep_2_validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_ep_2.Validated
        effschéma()

        TB_ep_2.Text = Replace(TB_ep_2.Text, ".", ",")
        ' An empty box fails IsNumeric here as well, so clearing row 2's thickness shows the row 2
        ' message.
        If TB_ep_2.Text Is Nothing Or IsNumeric(TB_ep_2.Text) = False Then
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

End Class
