Public Class dep_global
    ' Tableau des déperditions globales : les écrans de calcul y ajoutent une ligne (nom, U, S en
    ' rouge en attendant la saisie, nombre 1) ; l'utilisateur saisit S, b, Ti et Te.

    ' Déperdition de la ligne : Dep = U x S x nombre x b x (Ti - Te), puis le total.
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If e.RowIndex < 0 Or e.ColumnIndex = Dep.Index Then Exit Sub
        Dim ligne As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        If e.ColumnIndex = S.Index And IsNumeric(ligne.Cells("S").Value) Then ligne.Cells("S").Style.BackColor = Color.Empty
        If IsNumeric(ligne.Cells("U").Value) And IsNumeric(ligne.Cells("S").Value) And IsNumeric(ligne.Cells("nombre").Value) _
            And IsNumeric(ligne.Cells("b").Value) And IsNumeric(ligne.Cells("Ti").Value) And IsNumeric(ligne.Cells("Te").Value) Then
            ligne.Cells("Dep").Value = Math.Round(CDbl(ligne.Cells("U").Value) * CDbl(ligne.Cells("S").Value) * CDbl(ligne.Cells("nombre").Value) _
                * CDbl(ligne.Cells("b").Value) * (CDbl(ligne.Cells("Ti").Value) - CDbl(ligne.Cells("Te").Value)), 2)
        Else
            ligne.Cells("Dep").Value = Nothing
        End If
        Totaliser()
    End Sub

    ' Total des déperditions, aussi refait quand des lignes sont supprimées.
    Private Sub Totaliser() Handles DataGridView1.RowsRemoved
        Dim total As Double = 0
        For Each r As DataGridViewRow In DataGridView1.Rows
            If IsNumeric(r.Cells("Dep").Value) Then total = total + CDbl(r.Cells("Dep").Value)
        Next
        TB_total.Text = total
    End Sub

    ' Fermer ne fait que cacher le tableau, pour garder ses lignes.
    Private Sub dep_global_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Feuille_de_calcul___Déperdition_global.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Méthode_de_calcul___Déperdition_globale.Show()
    End Sub
End Class
