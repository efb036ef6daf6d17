' Aide de l'écran mur (DepAcceuilMur) : la méthode de calcul des déperditions à travers un mur.
Public Class DepMurAide

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub
End Class
