' Interpolations entre les valeurs de psi lues sur les abaques.
Module Module1

    ' Interpolation linéaire : x entre a et b, ya en a et yb en b.
    Public Function itePT(ByVal a As Double, ByVal x As Double, ByVal b As Double, ByVal ya As Double, ByVal yb As Double) As Double
        Return ya + (yb - ya) * (x - a) / (b - a)
    End Function

    ' Interpolation bilinéaire : x1 entre a1 et b1 (v1, v2 puis v3, v4), puis x2 entre a2 et b2.
    Public Function iteGT(ByVal a1 As Double, ByVal x1 As Double, ByVal b1 As Double, ByVal a2 As Double, ByVal x2 As Double, ByVal b2 As Double, _
                          ByVal v1 As Double, ByVal v2 As Double, ByVal v3 As Double, ByVal v4 As Double) As Double
        Return itePT(a2, x2, b2, itePT(a1, x1, b1, v1, v2), itePT(a1, x1, b1, v3, v4))
    End Function
End Module
