''' <summary>
''' Détermination du débit dans un réseau de VMC. Le nombre de pièces principales donne les débits
''' extraits de la cuisine, de la salle de bains, de l'autre salle d'eau et du cabinet d'aisances
''' (colonnes 1 à 4 de la feuille de calcul) et leur total. PDC_conduites_aérauliques lit le débit
''' total (TextBox9, m³/h) et la vitesse imposée (TextBox8, m/s).
''' </summary>
Public Class Conduites_aérauliques

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Débits extraits (m³/h) pour 1, 2, 3, 4, 5 pièces principales ou plus.
        Dim i As Integer = ComboBox1.SelectedIndex
        TextBox1.Text = {75, 90, 105, 120, 135}(i)
        TextBox2.Text = {15, 15, 30, 30, 30}(i)
        TextBox3.Text = 15
        TextBox4.Text = {15, 15, 15, 30, 30}(i)
        TextBox9.Text = CDbl(TextBox1.Text) + CDbl(TextBox2.Text) + CDbl(TextBox3.Text) + CDbl(TextBox4.Text)
    End Sub

    Private Sub PictureBox22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseEnter
        PictureBox22.Image = My.Resources.Acceuil_clique
    End Sub

    Private Sub PictureBox22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseLeave
        PictureBox22.Image = My.Resources.Acceuil
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Me.Close()
    End Sub

    Private Sub PictureBox17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseEnter
        PictureBox17.Image = My.Resources.Feuille_de_calcul_clique
    End Sub

    Private Sub PictureBox17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseLeave
        PictureBox17.Image = My.Resources.Feuille_de_calcul
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Feuille_de_clacul___Conduites_aérauliques.Show()
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Image = My.Resources.Dimensionnement_de_conduites_aérauliques_clique
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.Dimensionnement_de_conduites_aérauliques
    End Sub

    ' Dimensionnement et pertes de charges de la conduite pour ce débit et cette vitesse.
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PDC_conduites_aérauliques.Show()
    End Sub
End Class
