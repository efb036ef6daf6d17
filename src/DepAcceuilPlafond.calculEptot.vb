' Sums the thicknesses of up to nine components typed into the form's text boxes and shows the
' total in centimetres, rounded to two decimals, in TB_ResultatEp. The component count chosen in
' CB_nombre_comp decides how many thickness boxes are read.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns Nothing; the total is only written to TB_ResultatEp. CDbl follows the current
    ''' culture and throws if a box it reads is empty or not numeric.
    ''' </summary>
    Public Function calculEptot()

        ' Each thickness starts at 0, so boxes beyond the selected count add nothing to the sum.
        Dim ep1 As Double = 0.0
        Dim ep2 As Double = 0.0
        Dim ep3 As Double = 0.0
        Dim ep4 As Double = 0.0
        Dim ep5 As Double = 0.0
        Dim ep6 As Double = 0.0
        Dim ep7 As Double = 0.0
        Dim ep8 As Double = 0.0
        Dim ep9 As Double = 0.0
        Dim EpTotal As Double = 0.0


        'récuperation des epaisseurs des composants
        Select Case CB_nombre_comp.Text

            ' The case labels must match the combo box text exactly; any other text, including no
            ' selection, reads no box and yields a total of 0.
            Case "_ 1 composant _"
                ep1 = CDbl(TB_ep_1.Text)

            Case "_ 2 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)

            Case "_ 3 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)

            Case "_ 4 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)

            Case "_ 5 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)
                ep5 = CDbl(TB_ep_5.Text)

            Case "_ 6 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)
                ep5 = CDbl(TB_ep_5.Text)
                ep6 = CDbl(TB_ep_6.Text)

            Case "_ 7 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)
                ep5 = CDbl(TB_ep_5.Text)
                ep6 = CDbl(TB_ep_6.Text)
                ep7 = CDbl(TB_ep_7.Text)

            Case "_ 8 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)
                ep5 = CDbl(TB_ep_5.Text)
                ep6 = CDbl(TB_ep_6.Text)
                ep7 = CDbl(TB_ep_7.Text)
                ep8 = CDbl(TB_ep_8.Text)

            Case "_ 9 composants _"
                ep1 = CDbl(TB_ep_1.Text)
                ep2 = CDbl(TB_ep_2.Text)
                ep3 = CDbl(TB_ep_3.Text)
                ep4 = CDbl(TB_ep_4.Text)
                ep5 = CDbl(TB_ep_5.Text)
                ep6 = CDbl(TB_ep_6.Text)
                ep7 = CDbl(TB_ep_7.Text)
                ep8 = CDbl(TB_ep_8.Text)
                ep9 = CDbl(TB_ep_9.Text)

        End Select

        'calcul de l'épaisseur totale
        EpTotal = ep1 + ep2 + ep3 + ep4 + ep5 + ep6 + ep7 + ep8 + ep9


        'affichage résultat
        If EpTotal < 1 Then

            ' Format returns a string that is converted back to Double on assignment. For totals
            ' under 1, "0.##" keeps the leading zero, e.g. 0.456 becomes 0.46 and 0 stays 0.
            EpTotal = Format(EpTotal, "0.##")
            TB_ResultatEp.Text = "Eptot =  " & EpTotal & "  cm"
        Else
            ' "#.##" rounds to two decimals, e.g. components 2.456 and 1 give 3.456, shown as
            ' 3.46.
            EpTotal = Format(EpTotal, "#.##")
            TB_ResultatEp.Text = "Eptot =  " & EpTotal & "  cm"
        End If


        Return Nothing


    End Function

End Class
