''' <summary>
''' Checks the heat-loss section. The hub reached from the menu opens the wall screen, the global
''' table and the FAQ. The global table turns each entered row into a loss and keeps a total that
''' follows added and removed rows. Its calculation sheet and method page lay out those rows, draw
''' their shapes and print. Rows are typed straight into the grid, and printing is confirmed through
''' BibliothequeTests.Dialogues, which accepts the print dialog.
''' </summary>
Public Class DeperditionsTests

    <Fact>
    Public Sub Menu_ouvre_le_hub_et_ses_tuiles()
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Assert.True(F.DepAcceuilGenerale.Visible)
        Clic(F.DepAcceuilGenerale.PictureBox011)
        Assert.True(F.DepAcceuilMur.Visible)
        ' The hub is shown again before its next tiles are clicked.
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
        ' The asserted 260 equals 0,5 × 10 × 2 × 1 × (19 − (−7)). The second row gives 0,4 × 5 × 1
        ' × 1 × 26 = 52, so the total is 312.
        Assert.Equal(260.0, CDbl(g.DataGridView1.Rows(0).Cells("Dep").Value))
        ' The coral marking placed on S before filling is cleared once the row is complete.
        Assert.Equal(Drawing.Color.Empty, g.DataGridView1.Rows(0).Cells("S").Style.BackColor)
        Assert.Equal("312", g.TB_total.Text)
        g.Close()
        ' Closing keeps the form and its rows: the two entered rows plus the new-row line make 3.
        Assert.False(g.IsDisposed)
        Assert.Equal(3, F.dep_global.DataGridView1.RowCount)
    End Sub

    <Fact>
    Public Sub Tableau_global_refait_le_total_apres_une_ligne_supprimee()
        Demarrer()
        Dim g = F.dep_global
        g.Show()
        g.DataGridView1.Rows.Add("Mur 1", "0,5", "10", "2", "1", "19", "-7")
        g.DataGridView1.Rows.Add("Plafond 1", "0,25", "20", "1", "0,8", "19", "-7")
        Assert.Equal("364", g.TB_total.Text)
        g.DataGridView1.Rows.RemoveAt(0)
        ' Removing the first row leaves 364 − 260 = 104.
        Assert.Equal("104", g.TB_total.Text)
    End Sub

    <Fact>
    Public Sub Feuille_de_calcul_et_methode_s_affichent_et_s_impriment()
        Demarrer()
        Dim g = F.dep_global
        g.Show()
        g.DataGridView1.Rows.Add("Mur 1", 0.5, "10", "2", "1", "19", "-7")
        g.DataGridView1.Rows.Add("Plafond 1", 0.25, "20", "1", "0,8", "19", "-7")
        Dim avant = PagesImprimees(-1)
        ' Le dialogue d'impression est accepté tel quel (imprimante PDF par défaut).
        Dim imprimer As Action(Of Form) = Sub(d) CType(d.AcceptButton, IButtonControl).PerformClick()

        g.Button1.PerformClick()
        Dim feuille = F.Feuille_de_calcul___Déperdition_global
        Assert.True(feuille.Visible)
        ' Une colonne par ligne du tableau (la dernière est la ligne vide de saisie) : nom, U, S, Ti, Te, b, Dep.
        Dim colonnes = feuille.Controls.OfType(Of Label)().Where(Function(l) l.Left >= 70 And l.Top >= 100).GroupBy(Function(l) l.Left).OrderBy(Function(c) c.Key).
            Select(Function(c) String.Join(" ", c.OrderBy(Function(l) l.Top).Select(Function(l) l.Text))).ToArray()
        ' Each column joins its labels from top to bottom. The new-row column has seven empty
        ' labels, hence six spaces.
        Assert.Equal({"Mur 1 0,5 10 19 -7 1 260", "Plafond 1 0,25 20 19 -7 0,8 104", "      "}, colonnes)
        BibliothequeTests.Dialogues(Sub() Clic(feuille.PictureBox5), "DialogForm", imprimer)
        Clic(feuille.PictureBox6)
        Assert.False(feuille.Visible)
        ' Plus de dix lignes : une colonne de libellés pour chacune.
        For i = 3 To 12
            g.DataGridView1.Rows.Add("Mur " & i, 0.5, "10", "2", "1", "19", "-7")
        Next
        g.Button1.PerformClick()
        feuille = F.Feuille_de_calcul___Déperdition_global
        ' Twelve rows plus the new-row line give 13 columns.
        Assert.Equal(13, feuille.Controls.OfType(Of Label)().Where(Function(l) l.Left >= 70 And l.Top >= 100).GroupBy(Function(l) l.Left).Count())
        Clic(feuille.PictureBox6)

        g.Button2.PerformClick()
        Dim methode = F.Méthode_de_calcul___Déperdition_globale
        Assert.True(methode.Visible)
        Assert.Equal(4, methode.ShapeContainer1.Shapes.Count)
        BibliothequeTests.Dialogues(Sub() Clic(methode.PictureBox5), "DialogForm", imprimer)
        Clic(methode.PictureBox6)
        Assert.False(methode.Visible)
        ' Two prints were accepted, so the page count must have risen by at least two.
        Assert.True(PagesImprimees(avant + 1) >= avant + 2)
    End Sub
End Class
