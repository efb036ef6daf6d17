' À écrire (placeholder de construction) : formulaire appelé par les écrans de déperditions.
Public Class Dép_Plafond_Feuille_Calcul
    Inherits System.Windows.Forms.Form
End Class
