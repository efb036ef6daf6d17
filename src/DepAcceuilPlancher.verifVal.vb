Partial Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the layer entries for the layer count chosen in CB_nombre_comp and returns True only
    ''' if every checked entry holds a number. It never stops at the first bad entry, so one call
    ''' highlights every faulty field. It only ever sets the red colour and never restores a normal
    ''' one.
    ''' </summary>
    Public Function verifVal()

        ' Starts True. Every failing check sets it to False, and nothing sets it back to True, so
        ' one bad field is enough to make the result False.
        Dim verif_val = True

        ' The match is on the exact combo box text, underscores and spaces included. Text that
        ' matches no case, including an empty selection, runs no checks, and the function returns
        ' True. Renaming a combo box item without changing its case here would silently skip all
        ' checks for that layer count.
        Select Case CB_nombre_comp.Text

            ' For N layers, thickness is checked for layers 1 to N-1 and conductivity for layers 1
            ' to N. With 2 layers that is one thickness check (layer 1) and two conductivity
            ' checks (layers 1 and 2).
            Case "_ 2 composants _"
                ' A thickness is rejected when its box is empty or not numeric. Unlike
                ' conductivity, a thickness of "0" passes.
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' Each flagged entry colours three controls: the text box, its unit label and
                    ' its name label. All three must be named for the same layer number, or the
                    ' highlight will land on another layer's row.
                    TB_ep_1.BackColor = Color.LightCoral
                    ' After a reset, PictureBox6_Click sets the count to "_ 2 composants _" and
                    ' empties the boxes, so a call straight after it reaches this case with
                    ' TB_ep_1, TB_lambda_1 and TB_lambda_2 all empty: all three fail IsNumeric,
                    ' all three trios turn LightCoral, and the function returns False.
                    LB_epunit_1.BackColor = Color.LightCoral
                    ' LightCoral is the same colour the Validated handlers in this class use, so a
                    ' box flagged here looks the same as one flagged on focus loss. Reset does not
                    ' change any BackColor, so this red outlasts PictureBox6_Click.
                    LB_ep_1.BackColor = Color.LightCoral
                    ' The checks go on after this, so the remaining bad fields are highlighted in
                    ' the same pass.
                    verif_val = False
                End If
                ' An empty or non-numeric box, or any numeric zero, is rejected here. OrElse skips
                ' CDbl when the text is not numeric.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    ' Worked values: "0,04" is numeric and CDbl gives 0.04, so nothing is
                    ' coloured; "0" or "0,0" is numeric but CDbl gives 0, so the trio is flagged.
                    ' Only an exact zero is refused: any other number, a negative one included,
                    ' passes this test.
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    ' Clearing the flag instead of leaving the function lets the 2-layer case
                    ' still reach TB_lambda_2, so two bad conductivities are both coloured by one
                    ' call rather than one per click.
                    verif_val = False
                End If
                ' The last layer of the chosen count gets a conductivity check only. Its thickness
                ' box is never checked in any case.
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    ' TB_lambda_2_validated has usually run on this box before, rewriting dots as
                    ' commas and turning it white or red. The text tested here is therefore
                    ' normally in the comma form that IsNumeric and CDbl read under a
                    ' comma-decimal culture.
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    ' Example with 2 layers: TB_ep_1 empty, TB_lambda_1 "0,04", TB_lambda_2 "0".
                    ' The first and third checks fail, the row 1 thickness trio and the row 2
                    ' conductivity trio turn red, TB_lambda_1 keeps its colour, and the result is
                    ' False.
                    verif_val = False
                End If

            ' 3 layers: thickness for layers 1 and 2, conductivity for layers 1 to 3. Each case
            ' repeats every check of the smaller counts rather than sharing code, so a change to
            ' one rule must be made in every case.
            Case "_ 3 composants _"
                ' Same thickness rule as the 2-layer case: an empty or non-numeric box is flagged,
                ' while "0" or a negative number passes because thickness has no zero test, the
                ' same as in the thickness Validated handlers.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' The layer 1 conductivity test is written the same way in every case, so layer 1
                ' gets the same verdict whichever count from 2 to 9 is chosen.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_2 enters the checks only from 3 layers up, because with 2 layers it
                ' belongs to the last layer. Going from 3 back to 2 stops it being checked, but
                ' any red it already got stays, since nothing here sets a colour back.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' Layer 2 conductivity is tested exactly as in the 2-layer case; the only new
                ' check for layer 2 at this count is its thickness just above.
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' The last layer, conductivity only, as in every case.
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    ' With 3 layers a value such as "1,2" passes; "abc" fails IsNumeric and OrElse
                    ' skips CDbl, so no conversion error is raised for text.
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    ' At this point the 3-layer case has made 5 checks: thickness for layers 1 and
                    ' 2, conductivity for layers 1 to 3.
                    verif_val = False
                End If

            ' 4 layers: thickness for layers 1 to 3, conductivity for layers 1 to 4.
            Case "_ 4 composants _"
                ' Each case restarts at layer 1, so the number of checks is N-1 thickness plus N
                ' conductivity, that is 2N-1: 4 layers give 3 + 4 = 7 checks.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' Layer 2 thickness here follows the same rule as in the 3-layer case; the same
                ' box gets the same result at any count that checks it.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_3 is first checked at this count. Its Validated handler already applies
                ' the same numeric-only rule, so a box that handler left white also passes here.
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' Layer 3 conductivity uses the zero rule of TB_lambda_3_validated, so the two
                ' agree on "0" and on empty text.
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    ' Layer 4 is the last layer at this count, so TB_ep_4 is not checked even if
                    ' it holds text such as "abc".
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    ' When this case ends, 7 checks have run, and any one failing is enough to
                    ' return False.
                    verif_val = False
                End If

            ' 5 layers: thickness for layers 1 to 4, conductivity for layers 1 to 5.
            Case "_ 5 composants _"
                ' 5 layers: 2 × 5 - 1 = 9 checks, from TB_ep_1 through TB_lambda_5, in row order
                ' with thickness before conductivity.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' Layer 3 checks repeat those of the 4-layer case unchanged.
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_4 is checked from the 5-layer count up, once layer 4 is no longer the
                ' last; TB_ep_4_validated applies the same numeric rule with no zero test.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' Layer 4 conductivity rejects empty text, non-numeric text and zero, the same
                ' three outcomes its Validated handler flags.
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    ' Only the last layer's conductivity is tested at this count, so TB_ep_5 may
                    ' hold anything without affecting the result.
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    verif_val = False
                End If

            ' 6 layers: thickness for layers 1 to 5, conductivity for layers 1 to 6.
            Case "_ 6 composants _"
                ' 6 layers: 2 × 6 - 1 = 11 checks, ending with the conductivity of layer 6.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_5 is checked from 6 layers up; in the 5-layer case it belonged to the last
                ' layer and was skipped.
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' Layer 5 conductivity uses the same zero rule as every other conductivity check;
                ' "0,00" converts to 0 and is flagged.
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    ' A red colour set here is cleared only when TB_lambda_6_validated later finds
                    ' a valid non-zero value; calling verifVal again with a fixed value leaves it
                    ' red.
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    verif_val = False
                End If


            ' 7 layers: thickness for layers 1 to 6, conductivity for layers 1 to 7.
            Case "_ 7 composants _"
                ' 7 layers: 2 × 7 - 1 = 13 checks.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_6 is checked from 7 layers up and follows the same rule as
                ' TB_ep_6_validated.
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    ' Layer 7 is the last at this count; TB_ep_7 is left unchecked until 8 layers
                    ' are chosen.
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    ' All 13 checks of the 7-layer case have run by now, each able to clear the
                    ' flag and none able to set it back.
                    verif_val = False
                End If

            ' 8 layers: thickness for layers 1 to 7, conductivity for layers 1 to 8.
            Case "_ 8 composants _"
                ' 8 layers: 2 × 8 - 1 = 15 checks.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_7 is checked from 8 layers up, with the same numeric-only rule
                ' TB_ep_7_validated applies.
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    ' Layer 8 conductivity is the last check of this case and is tested the same
                    ' way as TB_lambda_8_validated tests it.
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    verif_val = False
                End If

            ' 9 layers, the largest count handled: thickness for layers 1 to 8, conductivity for
            ' layers 1 to 9. A larger count would need its own case listing all of its fields,
            ' since any unmatched text skips validation.
            Case "_ 9 composants _"
                ' 9 layers: 2 × 9 - 1 = 17 checks, the most any call makes.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    verif_val = False
                End If

                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    verif_val = False
                End If
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' TB_ep_8 is checked only in this case, the one count where layer 8 is not the
                ' last.
                If Not IsNumeric(TB_ep_8.Text) Then
                    TB_ep_8.BackColor = Color.LightCoral
                    LB_epunit_8.BackColor = Color.LightCoral
                    LB_ep_8.BackColor = Color.LightCoral
                    verif_val = False
                End If
                ' Layer 8 conductivity here is the same test as in the 8-layer case; only TB_ep_8
                ' above is new for layer 8.
                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    verif_val = False
                End If

                ' The last layer, conductivity only.
                If Not IsNumeric(TB_lambda_9.Text) OrElse CDbl(TB_lambda_9.Text) = 0 Then
                    ' PictureBox6_Click empties TB_lambda_9, so if the count is set to 9 right
                    ' after a reset this box fails IsNumeric and is flagged with the rest.
                    TB_lambda_9.BackColor = Color.LightCoral
                    LB_lambdaunit_9.BackColor = Color.LightCoral
                    LB_lambda_9.BackColor = Color.LightCoral
                    ' After the 17th check the Select Case ends and the flag is returned: False if
                    ' any check failed, True only if every one of the 17 passed.
                    verif_val = False
                End If
        End Select

        ' The function has no As clause, so the result reaches callers typed as Object holding the
        ' Boolean flag, not as a typed Boolean.
        verifVal = verif_val
    End Function

End Class
