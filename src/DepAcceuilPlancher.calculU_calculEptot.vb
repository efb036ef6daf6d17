' Computes a floor U value and a total thickness from the form's text boxes, writing both as
' labelled text into result boxes. calculU takes the conductivity of the last component, adds
' calculRtot plus a season-dependent resistance, and turns that into an equivalent thickness P. It
' compares P with a dimension A taken from the box inputs to choose between two formulas.
' calculEptot separately sums component thicknesses.
Imports System.Math
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    Public Function calculU()

        Dim lambda3 As Double
        lambda3 = 0
        Dim Emur As Double
        Emur = 0
        Dim A As Double
        Dim P As Double
        A = 0
        P = 0
        ' U is a class member, not a local, so this reset and the final rounded value stay visible
        ' to other code in the form.
        U = 0

        ' The chosen count selects the last component's conductivity box; an unmatched text leaves
        ' lambda3 at 0, which makes U come out as 0.
        Select Case CB_nombre_comp.Text

            Case "_ 2 composants _"

                lambda3 = TB_lambda_2.Text

            Case "_ 3 composants _"
                lambda3 = TB_lambda_3.Text

            Case "_ 4 composants _"
                lambda3 = TB_lambda_4.Text

            Case "_ 5 composants _"
                lambda3 = TB_lambda_5.Text

            Case "_ 6 composants _"
                lambda3 = TB_lambda_6.Text

            Case "_ 7 composants _"
                lambda3 = TB_lambda_7.Text

            Case "_ 8 composants _"
                lambda3 = TB_lambda_8.Text

            Case "_ 9 composants _"
                lambda3 = TB_lambda_9.Text

        End Select

        Dim R As Double

        R = calculRtot()


        Dim Rp As Double

        Rp = 0

        ' Only the exact text "Cas Hiver" takes the first value; any other text, including empty,
        ' takes the else branch.
        If CB_HIVER_ETE.Text = "Cas Hiver" Then

            Rp = R + 0.21

        Else

            Rp = R + 0.14

        End If

        Emur = TB_Emur.Text / 100

        ' Equivalent thickness: lambda3 times total resistance, plus the wall value scaled down by
        ' 100.
        P = lambda3 * Rp + Emur

        'calcul B' de déperdition par les 4 murs

        'BOX air libre
        If CB_choix_config.Text = "Dimension L x l" Then

            Dim a2 As Double
            Dim b2 As Double


            a2 = TB_Box1.Text
            b2 = TB_Box2.Text

            ' For 10 and 5 this gives 50 / 15 ≈ 3.33.
            A = (a2 * b2) / (a2 + b2)

        Else
            ' For 20 and 18 this gives 20 / 9 ≈ 2.22.
            A = TB_Box1.Text / (0.5 * TB_Box2.Text)
        End If


        ' With lambda3 = 2, P = 1 and A ≈ 3.33, PI * A + 1 ≈ 11.47, so U ≈ Log(11.47) * 4 / 11.47
        ' ≈ 0.85.
        If P < A Then

            U = Log(PI * A / P + 1) * ((2 * lambda3) / (PI * A + P))

        Else

            U = lambda3 / (0.457 * A + P)

        End If

        'affichage en fonction de la grandeur de la valeur

        If U < 1 Then

            ' Format returns a string, and it is stored back into U, so U keeps only two decimals;
            ' "0.##" keeps the leading zero that "#.##" would drop below 1.
            U = Format(U, "0.##")
            TB_ResultatU.Text = " Uplancher =  " & U & "  W/m².K"
        Else
            U = Format(U, "#.##")
            TB_ResultatU.Text = "Uplancher =  " & U & "  W/m².K"

        End If

    End Function

    Public Function calculEptot()

        Dim ep1 As Double
        ep1 = 0
        Dim ep2 As Double
        ep2 = 0
        Dim ep3 As Double
        ep3 = 0
        Dim ep4 As Double
        ep4 = 0
        Dim ep5 As Double
        ep5 = 0
        Dim ep6 As Double
        ep6 = 0
        Dim ep7 As Double
        ep7 = 0
        Dim ep8 As Double
        ep8 = 0
        Dim ep9 As Double
        ep9 = 0


        ' For n components only fields 1 to n-1 are read; every other field stays 0, so field 9 is
        ' never read.
        Select Case CB_nombre_comp.Text

            Case "_ 2 composants _"

                ep1 = TB_ep_1.Text

            Case "_ 3 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text

            Case "_ 4 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text

            Case "_ 5 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text

            Case "_ 6 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text


            Case "_ 7 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text


            Case "_ 8 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text
                ep7 = TB_ep_7.Text

            Case "_ 9 composants _"

                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text
                ep7 = TB_ep_7.Text
                ep8 = TB_ep_8.Text

        End Select

        Dim Ep As Double

        Ep = ep1 + ep2 + ep3 + ep4 + ep5 + ep6 + ep7 + ep8

        ' Same display rule as calculU: the "0.##" branch keeps the leading zero below 1.
        If Ep < 1 Then

            Ep = Format(Ep, "0.##")
            TB_ResultatEp.Text = "Eptot =  " & Ep & "  cm"
        Else
            Ep = Format(Ep, "#.##")
            TB_ResultatEp.Text = "Eptot =  " & Ep & "  cm"

        End If
    End Function


End Class
