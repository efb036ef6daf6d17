Public Class DepPlafondAide
    ' Aide de la page plafond : l'image d'aide de l'écran et l'icône de fermeture.

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub
End Class
