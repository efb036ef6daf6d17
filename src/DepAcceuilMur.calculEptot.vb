' Adds up the thicknesses of up to nine wall components typed on the form and shows the total in
' centimetres in TB_ResultatEp. The text of CB_nombre_comp sets how many of TB_ep_1 to TB_ep_9 are
' read, starting from the first; unread thicknesses stay 0.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

#Region "CALCUL EPAISSEUR TOTALE DE LA PAROI "
    ''' <summary>
    ''' Always returns Nothing; the result is only written to TB_ResultatEp. Each text box read is
    ''' converted to Double implicitly, so empty or non-numeric text in a read box throws.
    ''' </summary>
    Function calculEptot() As Object
        Dim ep1 As Double = 0
        Dim ep2 As Double = 0
        Dim ep3 As Double = 0
        Dim ep4 As Double = 0
        Dim ep5 As Double = 0
        Dim ep6 As Double = 0
        Dim ep7 As Double = 0
        Dim ep8 As Double = 0
        Dim ep9 As Double = 0

        Dim eptot As Double = 0
        Dim nbcomp As String
        nbcomp = CB_nombre_comp.Text


        ' The texts must match exactly; any other text skips every case, so the total shown is 0.
        ' Boxes after the chosen count are ignored even if filled.
        Select Case nbcomp

            Case "_ 1 composant _"
                ep1 = TB_ep_1.Text

            Case "_ 2 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text

            Case "_ 3 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text

            Case "_ 4 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text

            Case "_ 5 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text

            Case "_ 6 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text



            Case "_ 7 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text
                ep7 = TB_ep_7.Text

            Case "_ 8 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text
                ep7 = TB_ep_7.Text
                ep8 = TB_ep_8.Text

            Case "_ 9 composants _"
                ep1 = TB_ep_1.Text
                ep2 = TB_ep_2.Text
                ep3 = TB_ep_3.Text
                ep4 = TB_ep_4.Text
                ep5 = TB_ep_5.Text
                ep6 = TB_ep_6.Text
                ep7 = TB_ep_7.Text
                ep8 = TB_ep_8.Text
                ep9 = TB_ep_9.Text

        End Select
        eptot = ep1 + ep2 + ep3 + ep4 + ep5 + ep6 + ep7 + ep8 + ep9
        ' "#.##" would drop the leading zero below 1, so "0.##" keeps it: 0.5 shows as "0.5", not
        ' ".5". Format returns a rounded string turned back into Double, so 12.3456 shows as
        ' 12.35.
        If eptot < 1 Then
            eptot = Format(eptot, "0.##")
            TB_ResultatEp.Text = "Eptot =  " & eptot & "  cm"
        Else
            eptot = Format(eptot, "#.##")
            TB_ResultatEp.Text = "Eptot =  " & eptot & "  cm"

        End If

        Return Nothing

    End Function
#End Region

End Class
