Public Class Form1
    ' Menu principal : un bouton par module, chacun ouvre le formulaire d'entrée du module.

    Private Sub BT_Deperditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Deperditions.Click
        DepAcceuilGenerale.Show()
    End Sub

End Class
