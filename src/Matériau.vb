' Matériau d'une bibliothèque (listes Bibli_*.xml, lues et écrites par XmlSerializer).
Public Class Matériau
    Public Property Nom As String
    Public Property TypeMat As String
    Public Property Description As String
    ' Conductivité thermique (W/m.K)
    Public Property lambda As Double
    ' Épaisseur de base (cm)
    Public Property Epbase As Double
End Class
