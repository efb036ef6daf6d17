''' <summary>
''' Drives the hydraulic section from the menu: the duct page with its method, FAQ, sheet, printing
''' and closing, the outdoor conditions page, and the boiler conformity dialog with its tabs,
''' printing and OK or Cancel. Modal windows block the test thread, so AuProchainDialogue arms a
''' timer that acts on the next new visible form. Calls are nested when a dialog opens another, as
''' the boiler dialog does with its print box.
''' </summary>
Public Class HydrauliquesTests

    ' Agit sur le prochain formulaire modal dès qu'il paraît (la fenêtre modale bloque l'appelant).
    Private Sub AuProchainDialogue(ByVal action As Action(Of Form))
        ' Forms already open are excluded, so only a form that appears after this call is chosen.
        Dim avant = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(fo) fo.Visible AndAlso Not avant.Contains(fo))
                               If d Is Nothing Then Return
                               ' The timer is stopped before the action, so one call handles one
                               ' form, and the action may arm a new call for a form it opens.
                               t.Stop()
                               action(d)
                           End Sub
        t.Start()
    End Sub

    Private Function Menu() As Global.PrireNo.Form1
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        Return F.Form1
    End Function

    <Fact>
    Public Sub Conduites_hydrauliques_aide_FAQ_feuille_impression_fermeture()
        Menu().BT_Hydrauliques.PerformClick()
        Dim page = F.Conduites_hydrauliques
        Assert.True(page.Visible)
        Clic(page.PictureBox8)
        Dim methode = F.Méthode_de_calcul___Conduites_hydrauliques
        Assert.True(methode.Visible)
        Assert.NotNull(methode.PictureBox1.Image)
        Dim avant = PagesImprimees(-1)
        AuProchainDialogue(Sub(d) d.AcceptButton.PerformClick())
        Clic(methode.PictureBox5)
        ' Accepting the print box printed at least one page.
        Assert.True(PagesImprimees(avant) > avant)
        Clic(methode.PictureBox6)
        Assert.False(methode.Visible)
        Clic(page.PictureBox9)
        Assert.True(F.FAQ.Visible)
        Clic(page.PictureBox12)
        Assert.True(F.Feuille_de_calcul___Conduites_hydrauliques.Visible)
        avant = PagesImprimees(-1)
        Clic(page.PictureBox6)
        Assert.True(PagesImprimees(avant) > avant)
        Clic(page.PictureBox5)
        Assert.False(page.Visible)
    End Sub

    <Fact>
    Public Sub Conditions_exterieures_montre_le_diagramme_et_se_ferme()
        Menu().BT_Conditions.PerformClick()
        Dim page = F.Conditions_extérieures_de_base
        Assert.True(page.Visible)
        Assert.NotNull(page.PictureBox14.Image)
        page.Close()
        Assert.False(page.Visible)
    End Sub

    <Fact>
    Public Sub Conformite_chaudiere_17_onglets_imprime_et_OK_ferme()
        Dim form1 = Menu()
        Dim onglets = 0
        Dim avant = PagesImprimees(-1)
        AuProchainDialogue(Sub(d)
                               ' This is read while the dialog is open. The inner call is armed
                               ' before the print click, so its snapshot already holds this dialog
                               ' and it picks up the print box.
                               onglets = F.Methode_conformite_chaudiere.TabControl1.TabPages.Count
                               AuProchainDialogue(Sub(p) p.AcceptButton.PerformClick())
                               Clic(F.Methode_conformite_chaudiere.PictureBox1)
                               ' OK closes the dialog with DialogResult.OK, which lets the
                               ' BT_Chaudiere click return.
                               F.Methode_conformite_chaudiere.OK_Button.PerformClick()
                           End Sub)
        form1.BT_Chaudiere.PerformClick()
        Assert.Equal(17, onglets)
        Assert.Equal(DialogResult.OK, F.Methode_conformite_chaudiere.DialogResult)
        Assert.False(F.Methode_conformite_chaudiere.Visible)
        Assert.True(PagesImprimees(avant) > avant)
    End Sub

    <Fact>
    Public Sub Impression_annulee_n_imprime_rien_et_Annuler_ferme_le_dialogue()
        Dim form1 = Menu()
        Dim pages = 0
        ' This counts the pages actually printed; cancelling the print box must leave the count at
        ' 0.
        AddHandler F.Methode_conformite_chaudiere.PrintDocument1.PrintPage, Sub() pages += 1
        AuProchainDialogue(Sub(d)
                               AuProchainDialogue(Sub(p) p.CancelButton.PerformClick())
                               Clic(F.Methode_conformite_chaudiere.PictureBox1)
                               F.Methode_conformite_chaudiere.Cancel_Button.PerformClick()
                           End Sub)
        form1.BT_Chaudiere.PerformClick()
        Assert.Equal(DialogResult.Cancel, F.Methode_conformite_chaudiere.DialogResult)
        Assert.False(F.Methode_conformite_chaudiere.Visible)
        Assert.Equal(0, pages)
    End Sub
End Class
