Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Me.Close()
        DepAcceuilGenerale.Show()
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        FAQ.Show()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dép_Liné_Feuille_Aide.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ' In VB an empty Text equals Nothing, so a blank box adds no row.
        If TB_psi.Text = Nothing Then Exit Sub

        ' Read before Rows.Add, so num comes from the row count without the added row.
        num = dep_global.DataGridView1.RowCount - 1
        ' dn belongs to this form instance, so numbering restarts at 1 in a new instance.
        dn = dn + 1

        dep_global.DataGridView1.Rows.Add()

        dep_global.DataGridView1.Rows(num).Cells("nom").Value = "Linéique " & dn
        dep_global.DataGridView1.Rows(num).Cells("U").Value = psi
        dep_global.DataGridView1.Rows(num).Cells("S").Style.BackColor = Color.LightCoral
        dep_global.DataGridView1.Rows(num).Cells("nombre").Value = 1
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        dep_global.Show()
    End Sub
End Class
