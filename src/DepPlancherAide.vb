' À écrire (placeholder de construction) : formulaire appelé par les écrans de déperditions.
Public Class DepPlancherAide
    Inherits System.Windows.Forms.Form
End Class
