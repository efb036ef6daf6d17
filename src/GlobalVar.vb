Module GlobalVar
    ' Dossier de la bibliothèque des matériaux, fixé par Accueil au démarrage.
    Public bibpath As String
End Module
