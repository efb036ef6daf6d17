Public Class DepPlancherAide

    ' Aide de la page Plancher : l'image d'aide, et l'icône qui ferme la page.
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Close()
    End Sub

End Class
