Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the thickness and conductivity fields of each layer counted by CB_nombre_comp. Every
    ''' failing field is painted LightCoral along with its two labels. Returns True only when every
    ''' checked field passed. Without an As clause the declared return type is Object, so callers
    ''' get the Boolean as an Object.
    ''' </summary>
    Function verifVal()
        ' Starts True and is only ever set to False. One failure anywhere makes the result False,
        ' and fields that pass later cannot undo it.
        Dim bonnefrappe As Boolean = True

        ' Cases match the exact label text, underscores and spaces included. If the text matches
        ' none of the nine labels, empty text included, no check runs and the function returns
        ' True. Renaming an item in the combo box means changing its Case label here as well.
        Select Case CB_nombre_comp.Text
            ' Each Case repeats the checks for layers 1 up to its own count. Fields of
            ' higher-numbered layers are not read, whatever they hold. This case checks layer 1
            ' only; fields 2 to 9 are ignored.
            Case "_ 1 composant _"
                ' Thickness rule: empty or non-numeric text fails. "0" or a negative number pass
                ' this check.
                If Not IsNumeric(TB_ep_1.Text) Then
                    ' The text box and both of its labels are coloured together, so the whole row
                    ' shows which entry failed. This method only ever sets the red colour and
                    ' never restores the normal one. A field that passes on a later call keeps
                    ' whatever colour it already had.
                    TB_ep_1.BackColor = Color.LightCoral
                    ' LB_epunit_1 and LB_ep_1 are each painted by their own assignment. If one of
                    ' these lines is dropped, that label keeps its old colour while TB_ep_1 still
                    ' turns red. Nothing else in this method ties the three controls of a row
                    ' together.
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    ' Checking continues after a failure with no early exit, so one call marks
                    ' every failing field at once.
                    bonnefrappe = False
                End If

                ' Conductivity rule: empty or non-numeric text, or any numeric zero such as "0,0",
                ' fails. OrElse skips CDbl when the text is not numeric.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    ' Worked case for TB_lambda_1. "abc" fails IsNumeric and is painted without
                    ' CDbl running. "0" passes IsNumeric, CDbl gives 0, and the row is painted.
                    ' "-1" gives a nonzero value and passes. Among numeric entries, only a value
                    ' equal to zero is refused here.
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    ' This assignment is the only effect a conductivity failure has on the result.
                    ' When both fields of a layer fail, bonnefrappe is set to False twice, which
                    ' gives the same outcome as once.
                    bonnefrappe = False
                End If

            ' Layers 1 and 2; fields 3 to 9 are not read.
            Case "_ 2 composants _"
                ' The two-layer case opens with the same layer-1 pair as the one-layer case. These
                ' checks are copied into every Case rather than shared. A change to either rule
                ' for layer 1 has to be repeated in all nine Case blocks, or the same entry will
                ' pass under one count and fail under another.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' The operator must stay OrElse. With Or, CDbl would also run on text such as
                ' "abc" after IsNumeric had already returned False, and the conversion would throw
                ' instead of painting the row.
                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' Each thickness check reads only its own text box and paints only its own row. No
                ' check compares one layer's values with another's, so each layer passes or fails
                ' on its own entries alone.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' Two-layer trace: TB_ep_1 = "5", TB_lambda_1 = "2", TB_ep_2 = "x", TB_lambda_2 =
                ' "0". The first two checks pass and the last two fail. Both layer-2 rows turn
                ' red, layer 1 keeps whatever colours it already had, and the function returns
                ' False.
                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    ' Select Case in Visual Basic never falls through. After this block, control
                    ' goes straight to End Select, and none of the checks written under the
                    ' following Case labels run.
                    bonnefrappe = False
                End If

            ' Layers 1 to 3; fields 4 to 9 are not read.
            Case "_ 3 composants _"
                ' With three layers selected, six checks run: thickness, then conductivity, for
                ' layers 1, 2 and 3 in turn. The order affects only which controls are painted
                ' first. The result depends on whether any check failed, not on which one or how
                ' many.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_2 is read under eight of the nine labels, every count from two to nine.
                ' Only the one-layer case leaves it alone.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_3 and TB_lambda_3 are read under seven labels, from three layers up.
                ' Suppose an earlier call with more layers painted row 3 red, and a two-layer
                ' count is then selected. Row 3 keeps that colour, because this selection neither
                ' reads nor repaints it.
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' Three-layer trace: every field holds "1" except TB_lambda_3, which holds "0".
                ' Five checks pass. Only the layer-3 conductivity row is painted, and the function
                ' returns False.
                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Layers 1 to 4; fields 5 to 9 are not read.
            Case "_ 4 composants _"
                ' The four-layer case runs eight checks. If every field fails, it makes 24
                ' BackColor assignments: three controls for each of the eight failing fields.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' Layer 2 is checked with exactly the same two rules here as in the two- and
                ' three-layer cases. The layer count changes only how many layers are read, never
                ' how any one field is judged.
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_4 is first read under the four-layer label. A thickness of "0" passes here
                ' as elsewhere. With TB_ep_4 = "0" and TB_lambda_4 = "3", layer 4 passes both
                ' checks and leaves bonnefrappe unchanged.
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' A negative conductivity such as "-0.5" passes, as in every layer. It is numeric,
                ' and CDbl gives a nonzero value, so the only numeric value refused is zero.
                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Layers 1 to 5; fields 6 to 9 are not read.
            Case "_ 5 composants _"

                ' The five-layer case runs ten checks. Layers 1 to 4 repeat the four-layer case
                ' line for line, and layer 5 is added at the end.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_5 is read under five of the nine labels, the counts from five to nine. A
                ' value typed there while four or fewer layers are selected is never examined by
                ' this method.
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' CDbl reads TB_lambda_5.Text a second time, after IsNumeric has read it. Nothing
                ' between the two reads changes the box, so both calls see the same text.
                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Layers 1 to 6; fields 7 to 9 are not read.
            Case "_ 6 composants _"

                ' The six-layer case runs twelve checks. If all of them fail, it makes 36
                ' BackColor assignments before returning False.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' Layer 6 is the last layer read under this label. The checks for layers 7 to 9
                ' exist only in the three later Case blocks.
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' Six-layer trace: TB_lambda_6 = "abc" and every other field valid. IsNumeric
                ' fails, so CDbl is skipped, TB_lambda_6 and its two labels turn red, and the
                ' function returns False.
                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Layers 1 to 7; fields 8 and 9 are not read.
            Case "_ 7 composants _"

                ' The seven-layer case runs fourteen checks. Any one failure among them is enough
                ' for a False result.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_7 and TB_lambda_7 are read under three labels: seven, eight and nine
                ' layers.
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' Layer 7 conductivity follows the same zero test as every other layer. Text that
                ' is numeric but equal to zero paints LB_lambdaunit_7 and LB_lambda_7 together
                ' with the text box.
                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Layers 1 to 8; field 9 is not read.
            Case "_ 8 composants _"
                ' The eight-layer case runs sixteen checks. Layers 1 to 7 are identical to the
                ' seven-layer case, and only layer 8 is new.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_8 and TB_lambda_8 are read only under the eight- and nine-layer labels.
                If Not IsNumeric(TB_ep_8.Text) Then
                    TB_ep_8.BackColor = Color.LightCoral
                    LB_epunit_8.BackColor = Color.LightCoral
                    LB_ep_8.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' Eight-layer trace: TB_ep_8 is empty and every other field is valid. Only layer
                ' 8's thickness row turns red, and the function returns False while the fifteen
                ' other checks have passed.
                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If

            ' Highest count handled, covering every field pair from 1 to 9. A tenth layer would
            ' need its own Case repeating all ten pairs of checks, plus its own text box and two
            ' labels per field.
            Case "_ 9 composants _"

                ' The nine-layer case runs eighteen checks. If every field fails, it makes 54
                ' BackColor assignments, the largest number any single call can perform.
                If Not IsNumeric(TB_ep_1.Text) Then
                    TB_ep_1.BackColor = Color.LightCoral
                    LB_epunit_1.BackColor = Color.LightCoral
                    LB_ep_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_1.Text) OrElse CDbl(TB_lambda_1.Text) = 0 Then
                    TB_lambda_1.BackColor = Color.LightCoral
                    LB_lambdaunit_1.BackColor = Color.LightCoral
                    LB_lambda_1.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_2.Text) Then
                    TB_ep_2.BackColor = Color.LightCoral
                    LB_epunit_2.BackColor = Color.LightCoral
                    LB_ep_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_2.Text) OrElse CDbl(TB_lambda_2.Text) = 0 Then
                    TB_lambda_2.BackColor = Color.LightCoral
                    LB_lambdaunit_2.BackColor = Color.LightCoral
                    LB_lambda_2.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_3.Text) Then
                    TB_ep_3.BackColor = Color.LightCoral
                    LB_epunit_3.BackColor = Color.LightCoral
                    LB_ep_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_3.Text) OrElse CDbl(TB_lambda_3.Text) = 0 Then
                    TB_lambda_3.BackColor = Color.LightCoral
                    LB_lambdaunit_3.BackColor = Color.LightCoral
                    LB_lambda_3.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_4.Text) Then
                    TB_ep_4.BackColor = Color.LightCoral
                    LB_epunit_4.BackColor = Color.LightCoral
                    LB_ep_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_4.Text) OrElse CDbl(TB_lambda_4.Text) = 0 Then
                    TB_lambda_4.BackColor = Color.LightCoral
                    LB_lambdaunit_4.BackColor = Color.LightCoral
                    LB_lambda_4.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_5.Text) Then
                    TB_ep_5.BackColor = Color.LightCoral
                    LB_epunit_5.BackColor = Color.LightCoral
                    LB_ep_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_5.Text) OrElse CDbl(TB_lambda_5.Text) = 0 Then
                    TB_lambda_5.BackColor = Color.LightCoral
                    LB_lambdaunit_5.BackColor = Color.LightCoral
                    LB_lambda_5.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_6.Text) Then
                    TB_ep_6.BackColor = Color.LightCoral
                    LB_epunit_6.BackColor = Color.LightCoral
                    LB_ep_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_6.Text) OrElse CDbl(TB_lambda_6.Text) = 0 Then
                    TB_lambda_6.BackColor = Color.LightCoral
                    LB_lambdaunit_6.BackColor = Color.LightCoral
                    LB_lambda_6.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_7.Text) Then
                    TB_ep_7.BackColor = Color.LightCoral
                    LB_epunit_7.BackColor = Color.LightCoral
                    LB_ep_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_7.Text) OrElse CDbl(TB_lambda_7.Text) = 0 Then
                    TB_lambda_7.BackColor = Color.LightCoral
                    LB_lambdaunit_7.BackColor = Color.LightCoral
                    LB_lambda_7.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                If Not IsNumeric(TB_ep_8.Text) Then
                    TB_ep_8.BackColor = Color.LightCoral
                    LB_epunit_8.BackColor = Color.LightCoral
                    LB_ep_8.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                If Not IsNumeric(TB_lambda_8.Text) OrElse CDbl(TB_lambda_8.Text) = 0 Then
                    TB_lambda_8.BackColor = Color.LightCoral
                    LB_lambdaunit_8.BackColor = Color.LightCoral
                    LB_lambda_8.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If
                ' TB_ep_9 and TB_lambda_9 are read under this label alone. Under any other
                ' selection, their contents have no effect on the result.
                If Not IsNumeric(TB_ep_9.Text) Then
                    TB_ep_9.BackColor = Color.LightCoral
                    LB_epunit_9.BackColor = Color.LightCoral
                    LB_ep_9.BackColor = Color.LightCoral
                    bonnefrappe = False
                End If


                ' This is the last check in the method. After it, control leaves the Select block
                ' and bonnefrappe is returned, holding False if any of the eighteen checks failed.
                If Not IsNumeric(TB_lambda_9.Text) OrElse CDbl(TB_lambda_9.Text) = 0 Then
                    TB_lambda_9.BackColor = Color.LightCoral
                    LB_lambdaunit_9.BackColor = Color.LightCoral
                    LB_lambda_9.BackColor = Color.LightCoral
                    ' Nine-layer trace: all eighteen fields hold valid nonzero numbers. No block
                    ' assigns to bonnefrappe, it keeps its starting True, and no control is
                    ' repainted.
                    bonnefrappe = False
                End If

        End Select

        ' True when every field checked above passed, and also when no Case matched and nothing
        ' was checked.
        Return bonnefrappe

    End Function

End Class
