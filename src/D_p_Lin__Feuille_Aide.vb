' À écrire (placeholder de construction) : formulaire appelé par les écrans de déperditions.
Public Class Dép_Liné_Feuille_Aide
    Inherits System.Windows.Forms.Form
End Class
