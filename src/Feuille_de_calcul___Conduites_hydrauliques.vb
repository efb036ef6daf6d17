''' <summary>
''' Declares this class with no members or logic of its own here.
''' </summary>
Public Class Feuille_de_calcul___Conduites_hydrauliques

End Class
