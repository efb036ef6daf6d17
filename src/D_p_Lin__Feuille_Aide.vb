' Page d'aide de l'écran des déperditions linéiques (PageAcceuilLineique, icône Aide).
Public Class Dép_Liné_Feuille_Aide

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub
End Class
