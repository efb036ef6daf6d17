Public Class DeperditionsTests

    <Fact>
    Public Sub Menu_ouvre_le_hub_et_ses_tuiles()
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Assert.True(F.DepAcceuilGenerale.Visible)
        Clic(F.DepAcceuilGenerale.PictureBox011)
        Assert.True(F.DepAcceuilMur.Visible)
        F.DepAcceuilGenerale.Show()
        Clic(F.DepAcceuilGenerale.PictureBox8)
        Assert.True(F.dep_global.Visible)
        Clic(F.DepAcceuilGenerale.PictureBox9)
        Assert.True(F.FAQ.Visible)
    End Sub

    <Fact>
    Public Sub Tableau_global_calcule_chaque_ligne_et_le_total()
        Demarrer()
        Dim g = F.dep_global
        g.Show()
        For Each valeurs In {({"Mur 1", "0,5", "10", "2", "1", "19", "-7"}), ({"Linéique 1", "0,4", "5", "1", "1", "19", "-7"})}
            Dim r = g.DataGridView1.Rows(g.DataGridView1.Rows.Add())
            r.Cells("S").Style.BackColor = Drawing.Color.LightCoral
            For i = 0 To 6
                r.Cells(i).Value = valeurs(i)
            Next
        Next
        Assert.Equal(260.0, CDbl(g.DataGridView1.Rows(0).Cells("Dep").Value))
        Assert.Equal(Drawing.Color.Empty, g.DataGridView1.Rows(0).Cells("S").Style.BackColor)
        Assert.Equal("312", g.TB_total.Text)
        g.Close()
        Assert.False(g.IsDisposed)
        Assert.Equal(3, F.dep_global.DataGridView1.RowCount)
    End Sub
End Class
