' Turns a floor build-up entered on this form into a total thermal resistance. The layer count
' picked in CB_nombre_comp decides how many thickness and conductivity text boxes are read. Each
' layer except the last gets a resistance equal to its thickness divided by 100 times its
' conductivity. That value is rounded to two decimals and shown in the layer's own TB_Rcomp box.
' The last layer only has its conductivity read into a local, and the rounded resistances are
' summed and returned. Every text box for the chosen count must hold a number before calculRtot
' runs, because the conversions raise an error on empty or non-numeric text.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the sum as the function value; with no As clause the result is typed Object, so
    ''' callers receive a boxed Double. Only the TB_Rcomp boxes for layers 1 to N-1 are written, so
    ''' boxes for higher layers keep whatever text an earlier call with more layers left in them.
    ''' </summary>
    Public Function calculRtot()


        ' There is one slot per possible layer resistance, each starting at zero so that layers
        ' beyond the chosen count add nothing to the total. R9 is never assigned below and so
        ' always contributes zero.
        Dim R1 As Double = 0
        Dim R2 As Double = 0
        Dim R3 As Double = 0
        Dim R4 As Double = 0
        Dim R5 As Double = 0
        Dim R6 As Double = 0
        Dim R7 As Double = 0
        Dim R8 As Double = 0
        Dim R9 As Double = 0
        ' Conductivity of the final layer; it is set only inside the Select, so it stays 0 when no
        ' case matches.
        Dim lambda_sol As Double

        Dim Rtot As Double = 0

        lambda_sol = 0


        ' The combo text must match a case label exactly, including the underscores and the spaces
        ' around the words. Any other text, such as an empty selection, skips every case, so no
        ' box is updated and the function returns 0.
        Dim chaine As String = CB_nombre_comp.Text

        ' Select Case in VB never falls through, so each branch below recomputes every lower layer
        ' in full instead of building on a smaller case.
        Select Case chaine

            ' With N layers chosen, layers 1 to N-1 get a resistance from thickness and
            ' conductivity. For layer N, the ground, only its conductivity box is read, into
            ' lambda_sol. Each later case repeats the same block for one more layer.
            Case "_ 2 composants _"
                ' Dividing the thickness by 100 treats it as centimetres, which gives a result in
                ' m².K/W when conductivity is in W/(m.K). Example: 5 cm of a material at 0.04
                ' gives 5 / (100 × 0.04) = 1.25.
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                ' The pattern depends on the size because "#.##" prints no digit before the
                ' decimal point for values under 1, so 0.25 would show as ".25"; "0.##" forces the
                ' leading zero.
                If R1 < 1 Then
                    ' Format rounds to at most two decimals and returns a String, which is
                    ' converted back into the Double. The total therefore adds rounded values, not
                    ' exact quotients. Example: 2 / (100 × 1.15) = 0.01739... becomes "0.02", and
                    ' R1 holds 0.02.
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    ' From 1 upward, "#.##" already prints the integer part, so 1.25 stays "1.25"
                    ' on screen and in R1.
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                ' With two layers only R1 feeds the total, and the second layer's thickness box is
                ' not read.
                lambda_sol = CDbl(TB_lambda_2.Text)

            ' Three layers: R1 and R2 follow the same rule, and the third layer's box supplies
            ' conductivity only.
            Case "_ 3 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                ' A conductivity of zero makes this a Double division by zero, which yields
                ' Infinity or NaN instead of raising an error.
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                ' The third thickness box is ignored here; only its conductivity is taken.
                lambda_sol = CDbl(TB_lambda_3.Text)

            ' Four layers: R1 to R3 come from thickness and conductivity, and the fourth layer is
            ' read for conductivity only.
            Case "_ 4 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                ' R3 is computed only from four layers upward; with fewer layers it keeps its
                ' starting zero.
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                lambda_sol = CDbl(TB_lambda_4.Text)

            ' Five layers: the same block is repeated for R1 to R4, and layer five gives
            ' conductivity only.
            Case "_ 5 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                ' R4 first appears at five layers; the "0.##" and "#.##" choice works exactly as
                ' for R1.
                R4 = CDbl(TB_ep_4.Text) / (100 * CDbl(TB_lambda_4.Text))
                If R4 < 1 Then
                    R4 = Format(R4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                Else
                    R4 = Format(R4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                End If
                lambda_sol = CDbl(TB_lambda_5.Text)

            ' Six layers: R1 to R5 are computed and displayed, and layer six's conductivity goes
            ' to lambda_sol.
            Case "_ 6 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                R4 = CDbl(TB_ep_4.Text) / (100 * CDbl(TB_lambda_4.Text))
                If R4 < 1 Then
                    R4 = Format(R4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                Else
                    R4 = Format(R4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                End If
                ' R5 exists only in the six-to-nine-layer cases; for smaller counts TB_Rcomp_5 is
                ' left untouched.
                R5 = CDbl(TB_ep_5.Text) / (100 * CDbl(TB_lambda_5.Text))
                If R5 < 1 Then
                    R5 = Format(R5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                Else
                    R5 = Format(R5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                End If
                lambda_sol = CDbl(TB_lambda_6.Text)

            ' Seven layers: R1 to R6 are computed, and layer seven is read for conductivity only.
            Case "_ 7 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                R4 = CDbl(TB_ep_4.Text) / (100 * CDbl(TB_lambda_4.Text))
                If R4 < 1 Then
                    R4 = Format(R4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                Else
                    R4 = Format(R4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                End If
                R5 = CDbl(TB_ep_5.Text) / (100 * CDbl(TB_lambda_5.Text))
                If R5 < 1 Then
                    R5 = Format(R5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                Else
                    R5 = Format(R5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                End If
                ' A non-numeric entry in TB_ep_6 or TB_lambda_6 raises an error at this point,
                ' after R1 to R5 have already been written to their boxes.
                R6 = CDbl(TB_ep_6.Text) / (100 * CDbl(TB_lambda_6.Text))
                If R6 < 1 Then
                    R6 = Format(R6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                Else
                    R6 = Format(R6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                End If
                lambda_sol = CDbl(TB_lambda_7.Text)

            ' Eight layers: R1 to R7 are computed, and layer eight gives conductivity only.
            Case "_ 8 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                R4 = CDbl(TB_ep_4.Text) / (100 * CDbl(TB_lambda_4.Text))
                If R4 < 1 Then
                    R4 = Format(R4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                Else
                    R4 = Format(R4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                End If
                R5 = CDbl(TB_ep_5.Text) / (100 * CDbl(TB_lambda_5.Text))
                If R5 < 1 Then
                    R5 = Format(R5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                Else
                    R5 = Format(R5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                End If
                R6 = CDbl(TB_ep_6.Text) / (100 * CDbl(TB_lambda_6.Text))
                If R6 < 1 Then
                    R6 = Format(R6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                Else
                    R6 = Format(R6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                End If
                ' R7 is set only in the eight- and nine-layer cases.
                R7 = CDbl(TB_ep_7.Text) / (100 * CDbl(TB_lambda_7.Text))
                If R7 < 1 Then
                    R7 = Format(R7, "0.##")
                    TB_Rcomp_7.Text = "R7 =  " & R7 & "  m².K/W"
                Else
                    R7 = Format(R7, "#.##")
                    TB_Rcomp_7.Text = "R7 =  " & R7 & "  m².K/W"
                End If
                lambda_sol = CDbl(TB_lambda_8.Text)

            ' Nine layers, the largest count handled: R1 to R8 are computed, and the ninth layer
            ' is read for conductivity.
            Case "_ 9 composants _"
                R1 = CDbl(TB_ep_1.Text) / (100 * CDbl(TB_lambda_1.Text))
                If R1 < 1 Then
                    R1 = Format(R1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                Else
                    R1 = Format(R1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & R1 & "  m².K/W"
                End If
                R2 = CDbl(TB_ep_2.Text) / (100 * CDbl(TB_lambda_2.Text))
                If R2 < 1 Then
                    R2 = Format(R2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                Else
                    R2 = Format(R2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & R2 & "  m².K/W"
                End If
                R3 = CDbl(TB_ep_3.Text) / (100 * CDbl(TB_lambda_3.Text))
                If R3 < 1 Then
                    R3 = Format(R3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                Else
                    R3 = Format(R3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & R3 & "  m².K/W"
                End If
                R4 = CDbl(TB_ep_4.Text) / (100 * CDbl(TB_lambda_4.Text))
                If R4 < 1 Then
                    R4 = Format(R4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                Else
                    R4 = Format(R4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & R4 & "  m².K/W"
                End If
                R5 = CDbl(TB_ep_5.Text) / (100 * CDbl(TB_lambda_5.Text))
                If R5 < 1 Then
                    R5 = Format(R5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                Else
                    R5 = Format(R5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & R5 & "  m².K/W"
                End If
                R6 = CDbl(TB_ep_6.Text) / (100 * CDbl(TB_lambda_6.Text))
                If R6 < 1 Then
                    R6 = Format(R6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                Else
                    R6 = Format(R6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & R6 & "  m².K/W"
                End If
                R7 = CDbl(TB_ep_7.Text) / (100 * CDbl(TB_lambda_7.Text))
                If R7 < 1 Then
                    R7 = Format(R7, "0.##")
                    TB_Rcomp_7.Text = "R7 =  " & R7 & "  m².K/W"
                Else
                    R7 = Format(R7, "#.##")
                    TB_Rcomp_7.Text = "R7 =  " & R7 & "  m².K/W"
                End If
                ' R8 is the highest resistance any case computes; the ninth layer's thickness box
                ' is never read.
                R8 = CDbl(TB_ep_8.Text) / (100 * CDbl(TB_lambda_8.Text))
                If R8 < 1 Then
                    R8 = Format(R8, "0.##")
                    TB_Rcomp_8.Text = "R8 =  " & R8 & "  m².K/W"
                Else
                    R8 = Format(R8, "#.##")
                    TB_Rcomp_8.Text = "R8 =  " & R8 & "  m².K/W"
                End If

                ' This is the only case that reads TB_lambda_9.
                lambda_sol = CDbl(TB_lambda_9.Text)

        End Select

        ' Adding all nine slots is correct for every case because any slot not set above is still
        ' 0. Example with three layers: R1 = 1.25 and R2 = 0.02 give Rtot = 1.27.
        Rtot = R1 + R2 + R3 + R4 + R5 + R6 + R7 + R8 + R9

        ' Assigning to the function name sets the return value, which the caller receives when the
        ' function ends.
        calculRtot = Rtot


    End Function

End Class
