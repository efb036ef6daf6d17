' Computes a wall's thermal transmittance from up to nine layers entered on the form, showing each
' layer's resistance and the final results. calculU reads the layer count from CB_nombre_comp. For
' each active layer it divides the thickness box by the conductivity box, rounds the resistance to
' two decimals and writes it to the matching TB_Rcomp box. The rounded resistances are summed,
' each of two fixed constants is added to the sum, and the inverses become the form fields U and
' U_LNC, which are rounded and shown in two result boxes. CBox_LNC then decides which of those two
' boxes is visible; the function returns Nothing, so callers read the fields or the form.
Partial Public Class DepAcceuilMur
    Inherits Form

    'cette procedure fait appel aux fonctions de calcul des deperditions par thermique des batiments 
    Public Function calculU()

        'cette section permet de calculer et d'afficher le resultat final de Umur et les calculs intermediaires du nombre de couches

        Dim Rcomp1 As Double = 0
        ' Each layer resistance starts at zero, so layers beyond the selected count add nothing to
        ' the sum further down; with three components, Rcomp4 to Rcomp9 stay 0.
        Dim Rcomp2 As Double = 0
        Dim Rcomp3 As Double = 0
        Dim Rcomp4 As Double = 0
        Dim Rcomp5 As Double = 0
        Dim Rcomp6 As Double = 0
        Dim Rcomp7 As Double = 0
        Dim Rcomp8 As Double = 0
        Dim Rcomp9 As Double = 0
        ' Total wall resistance, built from the nine rounded layer values after the Select Case.
        Dim Rthermique As Double = 0


        ' U and U_LNC are form fields, not locals; resetting them before any input is read means
        ' an exception from a bad text box leaves them at zero rather than at the previous call's
        ' result.
        U = 0
        U_LNC = 0

        ' The case is chosen by exact comparison with these labels, spaces and underscores
        ' included; any other text, such as an empty selection, matches no case and leaves every
        ' resistance at zero, so U becomes 1 / 0.17, shown as 5.88.
        Select Case CB_nombre_comp.Text
            Case "_ 1 composant _"

                ' The thickness is divided by 100 before dividing by the conductivity, so the
                ' thickness box is read in centimetres; 20 and 0.04 give 0.2 / 0.04 = 5 m².K/W.
                ' CDbl follows the current culture's decimal separator and throws on empty or
                ' non-numeric text, while a zero conductivity gives an infinite Double instead of
                ' failing at the division.
                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                ' The branch picks the format pattern: '#.##' drops the leading zero below one, so
                ' 0.123 would print as .12, while '0.##' keeps it as 0.12.
                If Rcomp1 < 1 Then
                    ' Format rounds to at most two decimals and CDbl turns the text back into a
                    ' number, so the rounded value, not the exact one, is both displayed and added
                    ' to the total; 0.126 becomes 0.13.
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    ' The rounded Double is concatenated with no trailing zeros, so a resistance
                    ' of 0.10 shows as 0.1.
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    ' At one or more the integer digit is always written, so '#.##' rounds the
                    ' same way as the other pattern; 2.347 becomes 2.35.
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


            ' Each case repeats the whole calculation for layers 1 up to its count, so layer 1 is
            ' read in every case and layer n only when at least n components are chosen.
            Case "_ 2 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                ' Only the boxes of layers inside the selected count are converted, so boxes of
                ' unused layers may be empty without raising an error.
                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

            ' Three layers: the first two blocks match the two-component case, then layer 3 is
            ' added.
            Case "_ 3 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                ' A layer of zero thickness gives zero resistance, displayed as 0, and adds
                ' nothing to the total.
                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

            ' From here each case adds one more layer block; none of the blocks are shared, so a
            ' change to the formula or rounding has to be repeated in every copy across all nine
            ' cases.
            Case "_ 4 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                ' All locals start at zero on each call, so no layer value from an earlier
                ' calculation carries over.
                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                ' Layer 4 is read only when four or more components are chosen.
                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If
            ' Five layers: layers 1 to 4 as above, plus TB_ep_5 and TB_lambda_5.
            Case "_ 5 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If

                ' Negative thickness or conductivity is not rejected; a negative result falls into
                ' the below-one branch and is summed as is.
                Rcomp5 = (CDbl(TB_ep_5.Text) / 100) / CDbl(TB_lambda_5.Text)
                If Rcomp5 < 1 Then
                    Rcomp5 = CDbl(Format(Rcomp5, "0.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                Else
                    Rcomp5 = CDbl(Format(Rcomp5, "#.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                End If

            ' Six layers, the same pattern extended to TB_ep_6 and TB_lambda_6.
            Case "_ 6 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If

                Rcomp5 = (CDbl(TB_ep_5.Text) / 100) / CDbl(TB_lambda_5.Text)
                If Rcomp5 < 1 Then
                    Rcomp5 = CDbl(Format(Rcomp5, "0.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                Else
                    Rcomp5 = CDbl(Format(Rcomp5, "#.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                End If

                Rcomp6 = (CDbl(TB_ep_6.Text) / 100) / CDbl(TB_lambda_6.Text)
                If Rcomp6 < 1 Then
                    Rcomp6 = CDbl(Format(Rcomp6, "0.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                Else
                    Rcomp6 = CDbl(Format(Rcomp6, "#.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                End If
            ' Seven layers.
            Case "_ 7 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If

                Rcomp5 = (CDbl(TB_ep_5.Text) / 100) / CDbl(TB_lambda_5.Text)
                If Rcomp5 < 1 Then
                    Rcomp5 = CDbl(Format(Rcomp5, "0.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                Else
                    Rcomp5 = CDbl(Format(Rcomp5, "#.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                End If

                Rcomp6 = (CDbl(TB_ep_6.Text) / 100) / CDbl(TB_lambda_6.Text)
                If Rcomp6 < 1 Then
                    Rcomp6 = CDbl(Format(Rcomp6, "0.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                Else
                    Rcomp6 = CDbl(Format(Rcomp6, "#.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                End If

                ' Layer 7 is read only in the seven-, eight- and nine-component cases.
                Rcomp7 = (CDbl(TB_ep_7.Text) / 100) / CDbl(TB_lambda_7.Text)
                If Rcomp7 < 1 Then
                    Rcomp7 = CDbl(Format(Rcomp7, "0.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                Else
                    Rcomp7 = CDbl(Format(Rcomp7, "#.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                End If

            ' Eight layers.
            Case "_ 8 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If

                Rcomp5 = (CDbl(TB_ep_5.Text) / 100) / CDbl(TB_lambda_5.Text)
                If Rcomp5 < 1 Then
                    Rcomp5 = CDbl(Format(Rcomp5, "0.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                Else
                    Rcomp5 = CDbl(Format(Rcomp5, "#.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                End If

                Rcomp6 = (CDbl(TB_ep_6.Text) / 100) / CDbl(TB_lambda_6.Text)
                If Rcomp6 < 1 Then
                    Rcomp6 = CDbl(Format(Rcomp6, "0.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                Else
                    Rcomp6 = CDbl(Format(Rcomp6, "#.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                End If

                Rcomp7 = (CDbl(TB_ep_7.Text) / 100) / CDbl(TB_lambda_7.Text)
                If Rcomp7 < 1 Then
                    Rcomp7 = CDbl(Format(Rcomp7, "0.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                Else
                    Rcomp7 = CDbl(Format(Rcomp7, "#.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                End If

                ' Layer 8 is read only for eight or nine components.
                Rcomp8 = (CDbl(TB_ep_8.Text) / 100) / CDbl(TB_lambda_8.Text)
                If Rcomp8 < 1 Then
                    Rcomp8 = CDbl(Format(Rcomp8, "0.##"))
                    TB_Rcomp_8.Text = "R8 =  " & Rcomp8 & "  m².K/W"
                Else
                    Rcomp8 = CDbl(Format(Rcomp8, "#.##"))
                    TB_Rcomp_8.Text = "R8 =  " & Rcomp8 & "  m².K/W"
                End If

            ' Nine layers, the largest count handled and the only case that fills all nine
            ' resistance variables.
            Case "_ 9 composants _"

                Rcomp1 = (CDbl(TB_ep_1.Text) / 100) / CDbl(TB_lambda_1.Text)
                If Rcomp1 < 1 Then
                    Rcomp1 = CDbl(Format(Rcomp1, "0.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                Else
                    Rcomp1 = CDbl(Format(Rcomp1, "#.##"))
                    TB_Rcomp_1.Text = "R1 =  " & Rcomp1 & "  m².K/W"
                End If


                Rcomp2 = (CDbl(TB_ep_2.Text) / 100) / CDbl(TB_lambda_2.Text)
                If Rcomp2 < 1 Then
                    Rcomp2 = CDbl(Format(Rcomp2, "0.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                Else
                    Rcomp2 = CDbl(Format(Rcomp2, "#.##"))
                    TB_Rcomp_2.Text = "R2 =  " & Rcomp2 & "  m².K/W"
                End If

                Rcomp3 = (CDbl(TB_ep_3.Text) / 100) / CDbl(TB_lambda_3.Text)
                If Rcomp3 < 1 Then
                    Rcomp3 = CDbl(Format(Rcomp3, "0.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                Else
                    Rcomp3 = CDbl(Format(Rcomp3, "#.##"))
                    TB_Rcomp_3.Text = "R3 =  " & Rcomp3 & "  m².K/W"
                End If

                Rcomp4 = (CDbl(TB_ep_4.Text) / 100) / CDbl(TB_lambda_4.Text)
                If Rcomp4 < 1 Then
                    Rcomp4 = CDbl(Format(Rcomp4, "0.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                Else
                    Rcomp4 = CDbl(Format(Rcomp4, "#.##"))
                    TB_Rcomp_4.Text = "R4 =  " & Rcomp4 & "  m².K/W"
                End If

                Rcomp5 = (CDbl(TB_ep_5.Text) / 100) / CDbl(TB_lambda_5.Text)
                If Rcomp5 < 1 Then
                    Rcomp5 = CDbl(Format(Rcomp5, "0.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                Else
                    Rcomp5 = CDbl(Format(Rcomp5, "#.##"))
                    TB_Rcomp_5.Text = "R5 =  " & Rcomp5 & "  m².K/W"
                End If

                Rcomp6 = (CDbl(TB_ep_6.Text) / 100) / CDbl(TB_lambda_6.Text)
                If Rcomp6 < 1 Then
                    Rcomp6 = CDbl(Format(Rcomp6, "0.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                Else
                    Rcomp6 = CDbl(Format(Rcomp6, "#.##"))
                    TB_Rcomp_6.Text = "R6 =  " & Rcomp6 & "  m².K/W"
                End If

                Rcomp7 = (CDbl(TB_ep_7.Text) / 100) / CDbl(TB_lambda_7.Text)
                If Rcomp7 < 1 Then
                    Rcomp7 = CDbl(Format(Rcomp7, "0.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                Else
                    Rcomp7 = CDbl(Format(Rcomp7, "#.##"))
                    TB_Rcomp_7.Text = "R7 =  " & Rcomp7 & "  m².K/W"
                End If

                Rcomp8 = (CDbl(TB_ep_8.Text) / 100) / CDbl(TB_lambda_8.Text)
                If Rcomp8 < 1 Then
                    Rcomp8 = CDbl(Format(Rcomp8, "0.##"))
                    TB_Rcomp_8.Text = "R8 =  " & Rcomp8 & "  m².K/W"
                Else
                    Rcomp8 = CDbl(Format(Rcomp8, "#.##"))
                    TB_Rcomp_8.Text = "R8 =  " & Rcomp8 & "  m².K/W"
                End If

                ' The ninth layer's boxes are read only in this case.
                Rcomp9 = (CDbl(TB_ep_9.Text) / 100) / CDbl(TB_lambda_9.Text)
                If Rcomp9 < 1 Then
                    Rcomp9 = CDbl(Format(Rcomp9, "0.##"))
                    TB_Rcomp_9.Text = "R9 =  " & Rcomp9 & "  m².K/W"
                Else
                    Rcomp9 = CDbl(Format(Rcomp9, "#.##"))
                    TB_Rcomp_9.Text = "R9 =  " & Rcomp9 & "  m².K/W"
                End If

        End Select


        ' Adding all nine works for every case because layers beyond the chosen count remain zero;
        ' three layers of 0.1, 5 and 0.05 give 5.15.
        Rthermique = Rcomp1 + Rcomp2 + Rcomp3 + Rcomp4 + Rcomp5 + Rcomp6 + Rcomp7 + Rcomp8 + Rcomp9


        ' The constant is added to the total before inverting; with Rthermique = 5.15, U = 1 /
        ' 5.32 ≈ 0.188, later rounded to 0.19. Because the constant is positive, U stays finite
        ' even when Rthermique is zero.
        U = 1 / (Rthermique + 0.17)
        ' The same inversion with 0.26 instead, so for a non-negative total U_LNC is always below
        ' U; with 5.15, 1 / 5.41 ≈ 0.185, rounded to 0.18.
        U_LNC = 1 / (Rthermique + 0.26)

        ' The same two-pattern rounding as the layers, stored back into the field so later readers
        ' of U get the rounded value; the below-one label starts with an extra space and the other
        ' does not.
        If U < 1 Then
            U = CDbl(Format(U, "0.##"))
            TB_ResultatU.Text = " Umur =  " & U & "  W/m².K"
        Else
            U = CDbl(Format(U, "#.##"))
            TB_ResultatU.Text = "Umur =  " & U & "  W/m².K"
        End If

        ' U_LNC is rounded the same way, and its label also reads Umur, so the two result boxes
        ' can be told apart only by which one is visible.
        If U_LNC < 1 Then
            U_LNC = CDbl(Format(U_LNC, "0.##"))
            TB_ResultatU_LNC.Text = " Umur =  " & U_LNC & "  W/m².K"
        Else
            U_LNC = CDbl(Format(U_LNC, "#.##"))
            TB_ResultatU_LNC.Text = "Umur =  " & U_LNC & "  W/m².K"
        End If


        ' Both results are computed on every call whatever the checkbox state; the checkbox only
        ' switches visibility, so exactly one result box is shown after this step.
        If CBox_LNC.Checked = True Then
            TB_ResultatU.Visible = False
            TB_ResultatU_LNC.Visible = True
        Else
            TB_ResultatU.Visible = True
            TB_ResultatU_LNC.Visible = False
        End If





        ' With no declared return type the function returns Object, here Nothing; the results
        ' reach the rest of the form only through U, U_LNC and the text boxes.
        Return Nothing


    End Function

End Class
