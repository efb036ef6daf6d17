''' <summary>
''' Main menu with one button per module: deperditions, sanitary water supply, aeraulic ducts,
''' hydraulic ducts, outdoor base conditions and boiler conformity. Each handler opens the default
''' instance of that module's form. Every module except the boiler one opens with Show, so several
''' can stay open side by side; Methode_conformite_chaudiere opens with ShowDialog and blocks this
''' menu until it closes.
''' </summary>
Public Class Form1
    ' Menu principal : un bouton par module, chacun ouvre le formulaire d'entrée du module.

    Private Sub BT_Deperditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Deperditions.Click
        DepAcceuilGenerale.Show()
    End Sub

    Private Sub BT_Sanitaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Sanitaire.Click
        Installations_alimentation_d_eau_sanitaire.Show()
    End Sub

    Private Sub BT_Aerauliques_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Aerauliques.Click
        Conduites_aérauliques.Show()
    End Sub

    Private Sub BT_Hydrauliques_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Hydrauliques.Click
        Conduites_hydrauliques.Show()
    End Sub

    Private Sub BT_Conditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Conditions.Click
        Conditions_extérieures_de_base.Show()
    End Sub

    Private Sub BT_Chaudiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Chaudiere.Click
        Methode_conformite_chaudiere.ShowDialog()
    End Sub

End Class
