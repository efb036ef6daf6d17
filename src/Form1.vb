Public Class Form1
    ' Menu principal : un bouton par module, chacun ouvre le formulaire d'entrée du module.

End Class
