Partial Public Class DepAcceuilPlafond
    Inherits Form

#Region "CALCUL U plafond +Rsi,Rse avec entrée manuelle du NOMBRE DE COUCHES"
    ''' <summary>
    ''' Computes the ceiling U value from the layer inputs and the surface resistances. The result
    ''' is written to the field U and to the result text boxes. The return value is always Nothing,
    ''' so callers must read U, not the function result.
    ''' </summary>
    Public Function calculU()
        ' ep1 to ep9 hold each layer's resistance in m².K/W, not its thickness. They start at 0,
        ' so layers above the chosen count add nothing to the sum.
        Dim ep1 As Double = 0
        Dim ep2 As Double = 0
        Dim ep3 As Double = 0
        Dim ep4 As Double = 0
        Dim ep5 As Double = 0
        Dim ep6 As Double = 0
        Dim ep7 As Double = 0
        Dim ep8 As Double = 0
        Dim ep9 As Double = 0

        Dim R As Double
        ' U is cleared first. If a text box holds empty or non-numeric text, the implicit
        ' conversion below throws and U stays at 0 instead of keeping an earlier result.
        U = 0
        Dim calcul_nombre As String

        'boucle en fonction du nombre de composants (entrée manuelle par l'utilisateur)
        calcul_nombre = CB_nombre_comp.Text
        ' Each case recomputes every layer from 1 up to its own count, so the branches are
        ' cumulative. The case strings must match the combo box items exactly. Any other text,
        ' including an empty one, matches no case and leaves R equal to the surface resistances
        ' alone.
        Select Case calcul_nombre
            Case "_ 1 composant _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ' Format returns a string, which is converted back into ep1, so the value kept
                    ' for the sum is rounded to two decimals: 4.5714 becomes 4.57. The pattern
                    ' "0.##" keeps the leading zero below 1, showing 0.08 rather than .08.
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ' "#.##" is used only for values of 1 or more, where it gives the same digits
                    ' as "0.##".
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

            ' Same steps as the one-layer case, repeated for each extra layer. Any change to the
            ' formula or the rounding must be made in every case and for every layer.
            Case "_ 2 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If


            Case "_ 3 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

            Case "_ 4 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

            Case "_ 5 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

                'Calcul de R du composant 5
                ep5 = TB_ep_5.Text / 100 / TB_lambda_5.Text

                'affichage dans les TBox des valeurs R ep5
                If ep5 < 1 Then
                    ep5 = Format(ep5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                Else
                    ep5 = Format(ep5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                End If

            Case "_ 6 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

                'Calcul de R du composant 5
                ep5 = TB_ep_5.Text / 100 / TB_lambda_5.Text

                'affichage dans les TBox des valeurs R ep5
                If ep5 < 1 Then
                    ep5 = Format(ep5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                Else
                    ep5 = Format(ep5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                End If

                'Calcul de R du composant 6
                ep6 = TB_ep_6.Text / 100 / TB_lambda_6.Text

                'affichage dans les TBox des valeurs R ep6
                If ep6 < 1 Then
                    ep6 = Format(ep6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                Else
                    ep6 = Format(ep6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                End If

            Case "_ 7 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

                'Calcul de R du composant 5
                ep5 = TB_ep_5.Text / 100 / TB_lambda_5.Text

                'affichage dans les TBox des valeurs R ep5
                If ep5 < 1 Then
                    ep5 = Format(ep5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                Else
                    ep5 = Format(ep5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                End If

                'Calcul de R du composant 6
                ep6 = TB_ep_6.Text / 100 / TB_lambda_6.Text

                'affichage dans les TBox des valeurs R ep6
                If ep6 < 1 Then
                    ep6 = Format(ep6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                Else
                    ep6 = Format(ep6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                End If

                'Calcul de R du composant 7
                ep7 = TB_ep_7.Text / 100 / TB_lambda_7.Text

                'affichage dans les TBox des valeurs R ep7
                If ep7 < 1 Then
                    ep7 = Format(ep7, "0.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                Else
                    ep7 = Format(ep7, "#.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                End If

            Case "_ 8 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

                'Calcul de R du composant 5
                ep5 = TB_ep_5.Text / 100 / TB_lambda_5.Text

                'affichage dans les TBox des valeurs R ep5
                If ep5 < 1 Then
                    ep5 = Format(ep5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                Else
                    ep5 = Format(ep5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                End If

                'Calcul de R du composant 6
                ep6 = TB_ep_6.Text / 100 / TB_lambda_6.Text

                'affichage dans les TBox des valeurs R ep6
                If ep6 < 1 Then
                    ep6 = Format(ep6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                Else
                    ep6 = Format(ep6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                End If

                'Calcul de R du composant 7
                ep7 = TB_ep_7.Text / 100 / TB_lambda_7.Text

                'affichage dans les TBox des valeurs R ep7
                If ep7 < 1 Then
                    ep7 = Format(ep7, "0.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                Else
                    ep7 = Format(ep7, "#.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                End If

                'Calcul de R du composant 8
                ep8 = TB_ep_8.Text / 100 / TB_lambda_8.Text

                'affichage dans les TBox des valeurs R ep8
                If ep8 < 1 Then
                    ep8 = Format(ep8, "0.##")
                    TB_Rcomp_8.Text = "R8 =  " & CStr(ep8) & "  m².K/W"
                Else
                    ep8 = Format(ep8, "#.##")
                    TB_Rcomp_8.Text = "R8 =  " & CStr(ep8) & "  m².K/W"
                End If

            Case "_ 9 composants _"
                'Calcul de R du composant 1
                ep1 = TB_ep_1.Text / 100 / TB_lambda_1.Text

                'affichage dans les TBox des valeurs R ep1
                If ep1 < 1 Then
                    ep1 = Format(ep1, "0.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                Else
                    ep1 = Format(ep1, "#.##")
                    TB_Rcomp_1.Text = "R1 =  " & CStr(ep1) & "  m².K/W"
                End If

                'Calcul de R du composant 2
                ep2 = TB_ep_2.Text / 100 / TB_lambda_2.Text

                'affichage dans les TBox des valeurs R ep2
                If ep2 < 1 Then
                    ep2 = Format(ep2, "0.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                Else
                    ep2 = Format(ep2, "#.##")
                    TB_Rcomp_2.Text = "R2 =  " & CStr(ep2) & "  m².K/W"
                End If

                'Calcul de R du composant 3
                ep3 = TB_ep_3.Text / 100 / TB_lambda_3.Text

                'affichage dans les TBox des valeurs R ep3
                If ep3 < 1 Then
                    ep3 = Format(ep3, "0.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                Else
                    ep3 = Format(ep3, "#.##")
                    TB_Rcomp_3.Text = "R3 =  " & CStr(ep3) & "  m².K/W"
                End If

                'Calcul de R du composant 4
                ep4 = TB_ep_4.Text / 100 / TB_lambda_4.Text

                'affichage dans les TBox des valeurs R ep4
                If ep4 < 1 Then
                    ep4 = Format(ep4, "0.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                Else
                    ep4 = Format(ep4, "#.##")
                    TB_Rcomp_4.Text = "R4 =  " & CStr(ep4) & "  m².K/W"
                End If

                'Calcul de R du composant 5
                ep5 = TB_ep_5.Text / 100 / TB_lambda_5.Text

                'affichage dans les TBox des valeurs R ep5
                If ep5 < 1 Then
                    ep5 = Format(ep5, "0.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                Else
                    ep5 = Format(ep5, "#.##")
                    TB_Rcomp_5.Text = "R5 =  " & CStr(ep5) & "  m².K/W"
                End If

                'Calcul de R du composant 6
                ep6 = TB_ep_6.Text / 100 / TB_lambda_6.Text

                'affichage dans les TBox des valeurs R ep6
                If ep6 < 1 Then
                    ep6 = Format(ep6, "0.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                Else
                    ep6 = Format(ep6, "#.##")
                    TB_Rcomp_6.Text = "R6 =  " & CStr(ep6) & "  m².K/W"
                End If

                'Calcul de R du composant 7
                ep7 = TB_ep_7.Text / 100 / TB_lambda_7.Text

                'affichage dans les TBox des valeurs R ep7
                If ep7 < 1 Then
                    ep7 = Format(ep7, "0.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                Else
                    ep7 = Format(ep7, "#.##")
                    TB_Rcomp_7.Text = "R7 =  " & CStr(ep7) & "  m².K/W"
                End If

                'Calcul de R du composant 8
                ep8 = TB_ep_8.Text / 100 / TB_lambda_8.Text

                'affichage dans les TBox des valeurs R ep8
                If ep8 < 1 Then
                    ep8 = Format(ep8, "0.##")
                    TB_Rcomp_8.Text = "R8 =  " & CStr(ep8) & "  m².K/W"
                Else
                    ep8 = Format(ep8, "#.##")
                    TB_Rcomp_8.Text = "R8 =  " & CStr(ep8) & "  m².K/W"
                End If

                'Calcul de R du composant 9
                ep9 = TB_ep_9.Text / 100 / TB_lambda_9.Text

                'affichage dans les TBox des valeurs R ep9
                If ep9 < 1 Then
                    ep9 = Format(ep9, "0.##")
                    TB_Rcomp_9.Text = "R9 =  " & CStr(ep9) & "  m².K/W"
                Else
                    ep9 = Format(ep9, "#.##")
                    TB_Rcomp_9.Text = "R9 =  " & CStr(ep9) & "  m².K/W"
                End If

        End Select
        ' The sum uses the rounded layer values, so it can differ from the unrounded total by up
        ' to 0.005 per layer.
        R = (ep1) + (ep2) + (ep3) + (ep4) + (ep5) + (ep6) + (ep7) + (ep8) + (ep9)

        'Choix des valeurs de Rsi et Rse en fonction de la position du local, du sens du flux de chaleur et du cas
        '                                           sans Lame d air (Non OK !!!)
        If CBox_LNC.Checked = True Then
            ' The inclination test comes first, so for a surface steeper than 60° the season
            ' choice is ignored. When CBox_LNC is checked, the same value is added for both faces.
            If CB_incl.Text = "Inclinaison > 60°" Then      'surface verticale
                R = R + 0.13 + 0.13
            ElseIf CB_HIVER_ETE.Text = "Cas Hiver" Then     'surface horizontale et Cas Hiver
                R = R + 0.1 + 0.1
            Else                                            'surface horizontale et Cas Ete
                ' Both faces take 0.17 here, so this branch adds 0.34, the largest surface total
                ' of the six combinations.
                R = R + 0.17 + 0.17
            End If

            '                                             avec Lame d air (OK!!)
        Else
            ' When CBox_LNC is unchecked, the second term is always 0.04, whatever the tilt or
            ' season. Example: horizontal, winter, layers 4.57 and 0.08 give R = 4.65 + 0.10 +
            ' 0.04 = 4.79.
            If CB_incl.Text = "Inclinaison > 60°" Then      'surface verticale
                R = R + 0.13 + 0.04
            ElseIf CB_HIVER_ETE.Text = "Cas Hiver" Then     'surface horizontale et Cas Hiver
                R = R + 0.1 + 0.04
            Else                                            'surface horizontale et Cas Ete
                R = R + 0.17 + 0.04
            End If
        End If

        ' The surface terms add at least 0.14, so with non-negative layer values the division is
        ' never by zero. Continuing the example, U = 1 / 4.79 = 0.2088.
        U = 1 / R

        'affichage pour la valeur U dans les TBox
        If CBox_LNC.Checked = True Then
            ' Only one of the two result boxes is visible at a time, chosen by the same CBox_LNC
            ' test that selected the surface resistances.
            TB_ResultatU.Visible = False
            TB_ResultatU_LNC.Visible = True
            If U < 1 Then
                ' As with the layers, U is stored back rounded to two decimals (0.2088 becomes
                ' 0.21). Any later use of the field U sees the rounded value, not the exact one.
                U = Format(U, "0.##")
                TB_ResultatU_LNC.Text = " Uplafond =  " & CStr(U) & "  W/m².K"
            Else
                U = Format(U, "#.##")
                TB_ResultatU_LNC.Text = "Uplafond =  " & CStr(U) & "  W/m².K"
            End If
        Else
            ' Mirror of the checked case: the other result box is shown, so stale text in the
            ' hidden box is never displayed.
            TB_ResultatU.Visible = True
            TB_ResultatU_LNC.Visible = False
            If U < 1 Then
                U = Format(U, "0.##")
                TB_ResultatU.Text = " Uplafond =  " & CStr(U) & "  W/m².K"
            Else
                U = Format(U, "#.##")
                TB_ResultatU.Text = "Uplafond =  " & CStr(U) & "  W/m².K"
            End If
        End If

        ' The function is declared without As, so it returns Object. The computed value exists
        ' only in U and the text boxes.
        Return Nothing
    End Function
#End Region

End Class
