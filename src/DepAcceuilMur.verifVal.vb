Partial Public Class DepAcceuilMur
    Inherits Form

    ''' <summary>
    ''' Checks the layers selected in CB_nombre_comp and returns True only when every thickness in
    ''' use is numeric and every conductivity in use is numeric and not zero.
    ''' There is no As clause, so the Boolean comes back typed as Object and callers receive it
    ''' boxed.
    ''' </summary>
    Function verifVal()
        ' Starts True and is only ever set to False. One failed field makes the whole result
        ' False, and fields that pass later cannot undo it.
        Dim continu = True
        ' Matching uses the exact display text, spaces and underscores included. Text that matches
        ' none of the nine cases, such as an empty selection, skips every check, and the method
        ' then returns True.
        Select Case CB_nombre_comp.Text
            ' Each case repeats the checks for layers 1 through N rather than falling through, so
            ' the chosen count decides which fields are read. Fields of higher layers are never
            ' looked at, even if they hold empty or zero values.
            Case "_ 1 composant _"
                'Traitement 1 composant
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' An empty or non-numeric thickness fails, so the calculation never converts
                    ' it. "0" passes here.
                    TB_ep_1.BackColor = Color.LightCoral
                    ' The text box, its unit label and its name label turn red together so the
                    ' whole row is marked. This method never resets BackColor, so a row the user
                    ' has corrected stays red unless something else restores it.
                    LB_epunit_1.BackColor = Color.LightCoral
                    ' All three colour assignments run before continu is changed, so their order
                    ' inside the block has no effect on the result. What matters is that the same
                    ' three controls of row 1 are coloured together.
                    LB_ep_1.BackColor = Color.LightCoral
                    ' Checking carries on after a failure instead of returning, so every missing
                    ' field in the selected layers is highlighted in a single call.
                    continu = False
                End If
                ' Any numeric zero fails, "0,0" as well as "0". OrElse skips CDbl when the text is
                ' not numeric.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    ' The conductivity row gets the same LightCoral for both causes, so a red row
                    ' 1 conductivity does not tell the user whether the text was not a number or
                    ' was a zero.
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    ' The thickness and conductivity tests are separate Ifs, so both can fail for
                    ' the same row. continu is then set to False twice, which changes nothing, and
                    ' all six controls of row 1 end up red.
                    continu = False
                End If
            ' Layer 1 is checked exactly as in the one-layer case, and layer 2 then follows the
            ' same pattern with its own controls.
            Case "_ 2 composants _"
                'Traitement 2 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' The layer 1 tests are written out again in every case, nine copies in all. A
                    ' change to the rule for layer 1 has to be made in each of them, or the same
                    ' input will pass or fail depending on the selected count.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                ' CDbl is reached only after IsNumeric has accepted the text, so the conversion
                ' never runs on empty or non-numeric input. Only an exact zero is refused. A small
                ' value such as 0.0001, typed with the local decimal separator, converts to a
                ' non-zero Double and passes.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    ' Nothing returns early here, so after a failure on layer 1 the layer 2 checks
                    ' below still run and can add more red rows in the same call.
                    continu = False
                End If
                ' Each layer number has six controls of its own: TB_ep_n, LB_epunit_n, LB_ep_n,
                ' TB_lambda_n, LB_lambdaunit_n and LB_lambda_n. A copied block must have all six
                ' names changed, or it will test or colour another layer's row.
                If Not IsNumeric(TB_ep_2.Text) Then
                    ' Layer 2 is read because of the selected count, not because its row is
                    ' visible. effacertableau hides rows 2 to 9 but keeps their Text, so when the
                    ' count still includes a hidden row, this test reads the text left in it.
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                ' A negative conductivity such as -1 is numeric and not zero, so it passes. This
                ' test refuses only text that is not a number and values equal to zero.
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    ' With two layers, four fields are read, and at most twelve controls can turn
                    ' red, three for each field that fails.
                    continu = False
                End If
            ' For example, with "_ 3 composants _", TB_ep_2 empty and TB_lambda_3 = "0", six
            ' controls turn red (three per failing row). The other four checked rows keep their
            ' colour, and the result is False.
            Case "_ 3 composants _"
                'Traitement 3 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' Case 3 starts again from layer 1 with its own copy of the checks. The blocks
                    ' of case 2 are not reached, because Select Case runs only the first matching
                    ' case.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                ' IsNumeric accepts a sign, so a thickness of -2 passes here just as a positive
                ' one does. Only the form of the text is tested, not its range.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Row 3 is the last row read under this count. Its thickness follows the same
                ' IsNumeric rule as rows 1 and 2, so LB_ep_3 and LB_epunit_3 turn red only for
                ' empty or non-numeric text.
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                ' In the example above, this is the test that fails for TB_lambda_3 = "0":
                ' IsNumeric returns True, CDbl gives 0, the comparison is True, and the three
                ' conductivity controls of row 3 turn red.
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    ' This is the last test of case 3. Execution then leaves the Select Case and
                    ' returns continu, which is False whenever this block ran, whatever the
                    ' earlier tests of this call found.
                    continu = False
                End If
            ' Layers 1 to 4 are checked. The fields of layers 5 to 9 are not read.
            Case "_ 4 composants _"
                'Traitement 4 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' With four layers, eight fields are read. When all eight pass, this call
                    ' assigns no colour at all and returns True.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Rows 1 to 3 here are exact copies of the case 3 blocks. Only the fourth row
                ' below is added for this count.
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Row 4 is read only by cases 4 to 9. With "_ 3 composants _" selected, an empty
                ' TB_ep_4 is neither coloured nor counted against the result.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    ' For example, with four layers where only TB_lambda_4 reads "x", IsNumeric
                    ' fails, CDbl is skipped, the three row 4 conductivity controls turn red, and
                    ' the method returns False.
                    continu = False
                End If
            ' Layers 1 to 5 are checked. The fields of layers 6 to 9 are not read.
            Case "_ 5 composants _"
                'Traitement 5 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' With five layers and every input box empty, all ten fields fail, thirty
                    ' controls turn LightCoral, and the result is False.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Under a five-layer count the layer 4 thickness is still checked only for numeric
                ' form, so values such as 0 or -3 pass this block.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    continu = False
                End If
                ' No upper limit is checked, so a thickness of 1000 passes as easily as 0.2. The
                ' unit shown by LB_epunit_5 is not consulted; it is only coloured.
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    continu = False
                End If
                ' If TB_lambda_5 is "0" while every other field of the five layers is valid, this
                ' is the only block whose body runs. Three controls turn red and the result goes
                ' from True to False.
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    continu = False
                End If
            ' Layers 1 to 6 are checked. The fields of layers 7 to 9 are not read.
            Case "_ 6 composants _"
                'Traitement 6 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' Colouring a row hidden by effacertableau still takes effect, because that
                    ' method changes only Visible. The LightCoral then shows as soon as the row is
                    ' made visible again.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Twelve fields are read in this case, so one call can colour up to thirty-six
                ' controls.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Row 6 is read only by cases 6 to 9, so an error in these fields can make the
                ' result False only when one of those four counts is selected.
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    continu = False
                End If
            ' Layers 1 to 7 are checked. The fields of layers 8 and 9 are not read.
            Case "_ 7 composants _"
                'Traitement 7 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' Fourteen fields are read here. If only the conductivity of row 7 fails,
                    ' three controls turn red and the result is False even though the other
                    ' thirteen pass.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                ' This row 4 test is one of six copies, one in each of cases 4 to 9. They must
                ' stay identical for a given entry to pass or fail the same way under every count.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Each failed field sets three BackColors, here TB_ep_7, LB_epunit_7 and LB_ep_7.
                ' Apart from BackColor, this method changes no state of the form.
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    continu = False
                End If
                ' A conductivity of "0" on row 7 fails here under counts 7, 8 and 9, but the same
                ' entry has no effect under counts 1 to 6.
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    continu = False
                End If
            ' Layers 1 to 8 are checked. The fields of layer 9 are not read.
            Case "_ 8 composants _"
                'Traitement 8 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' Sixteen fields are read in this case, eight thicknesses and eight
                    ' conductivities, so up to forty-eight controls can turn red in one call.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                ' A TB_lambda_4 of "3" converts to 3, which is not zero, so the row passes and
                ' this block leaves its colours as they were.
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    continu = False
                End If
                ' Row 8 is read only by cases 8 and 9.
                If Not IsNumeric(TB_ep_8.Text) Then
                    TB_ep_8.BackColor = Color.LightCoral
                    LB_epunit_8.BackColor = Color.LightCoral
                    LB_ep_8.BackColor = Color.LightCoral
                    continu = False
                End If
                ' With "_ 8 composants _" selected and all sixteen fields valid, this last test
                ' passes too, and the method returns True.
                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    continu = False
                End If
            ' Nine is the largest count handled, and it is the only case that reads all eighteen
            ' input fields.
            Case "_ 9 composants _"
                'Traitement 9 composants
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' All eighteen fields are read in this case, so an empty form with nine layers
                    ' selected gives eighteen failures and fifty-four red controls.
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    continu = False
                End If
                ' This row 5 test is the last of five identical copies of the block, found in
                ' cases 5 to 9.
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_ep_8.Text) Then
                    TB_ep_8.BackColor = Color.LightCoral
                    LB_epunit_8.BackColor = Color.LightCoral
                    LB_ep_8.BackColor = Color.LightCoral
                    continu = False
                End If
                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    continu = False
                End If
                ' TB_ep_9 and its labels are read only in this case. Under any other count they
                ' are never tested or coloured.
                If Not IsNumeric(TB_ep_9.Text) Then
                    TB_ep_9.BackColor = Color.LightCoral
                    LB_epunit_9.BackColor = Color.LightCoral
                    LB_ep_9.BackColor = Color.LightCoral
                    continu = False
                End If
                ' This is the last test in the method. If it fails while the other seventeen
                ' passed, the three row 9 conductivity controls are the only ones this call
                ' colours, and the result is False.
                If Not IsNumeric(TB_lambda_9.Text) OrElse CDbl(TB_lambda_9.Text) = 0 Then
                    TB_lambda_9.BackColor = Color.LightCoral
                    LB_lambdaunit_9.BackColor = Color.LightCoral
                    LB_lambda_9.BackColor = Color.LightCoral
                    ' After this block the Select Case ends and continu is returned. The caller
                    ' receives True only when none of the eighteen blocks in this case ran its
                    ' body.
                    continu = False
                End If
        End Select
        ' True means every row in use passed both tests. False means at least one row was turned
        ' red during this call.
        Return continu
    End Function
End Class
