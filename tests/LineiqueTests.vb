Imports System.Reflection
Imports PrireNo

Public Class LineiqueTests

    ' Accueil → Form1 → Déperditions → Linéique.
    Private Function Ouvrir() As PageAcceuilLineique
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Clic(F.DepAcceuilGenerale.PictureBox014)
        Assert.True(F.PageAcceuilLineique.Visible)
        Return F.PageAcceuilLineique
    End Function

    ' Choisit liaison, plancher, mur, isolation du mur et (si donnée) du plancher, puis passe la souris sur
    ' la liste des liaisons (un choix déjà affiché ne change pas la sélection).
    Private Sub Choisir(ByVal lin As PageAcceuilLineique, ByVal choix As String, ByVal plancher As String, ByVal mur As String, ByVal isomur As String, Optional ByVal isoPB As String = Nothing)
        lin.CB_choix.Text = choix
        lin.CB_PB.Text = plancher
        lin.CB_mur.Text = mur
        lin.CB_isomur.Text = isomur
        If isoPB IsNot Nothing Then lin.CB_isoPB.Text = isoPB
        Evenement(lin.PictureBox11, "OnMouseEnter")
    End Sub

    ' Tape les saisies puis « Calcul du Ψ » ; rend le psi affiché.
    Private Function Calculer(ByVal lin As PageAcceuilLineique, ByVal ePB As String, ByVal emur As String, Optional ByVal Ris As String = "0", Optional ByVal d As String = "0") As String
        lin.TB_ePB.Text = ePB
        lin.TB_emur.Text = emur
        lin.TB_Ris.Text = Ris
        lin.TB_d.Text = d
        lin.Button1.PerformClick()
        Return lin.TB_psi.Text
    End Function

    ' Saisies visibles, dans l'ordre : Ris, d, plein/creux, isolation du plancher, bouton de calcul.
    Private Function Saisies(ByVal lin As PageAcceuilLineique) As Boolean()
        Return {lin.TB_Ris.Visible, lin.TB_d.Visible, lin.GB_plein.Visible, lin.CB_isoPB.Visible, lin.Button1.Visible}
    End Function

    ' Lance l'action ; la fenêtre modale qu'elle ouvre (la dernière ouverte) est passée à « traiter », qui la ferme.
    Private Sub Modale(ByVal action As Action, ByVal traiter As Action(Of Form))
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim fo = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal)
                               If fo IsNot Nothing Then
                                   t.Stop()
                                   traiter(fo)
                               End If
                           End Sub
        t.Start()
        action()
        t.Stop()
    End Sub

    ' Texte de la boîte de message ouverte par l'action (fermée par OK).
    Private Function Message(ByVal action As Action) As String
        Dim texte As String = Nothing
        Modale(action, Sub(fo)
                           texte = fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)
                           fo.DialogResult = DialogResult.OK
                       End Sub)
        Return texte
    End Function

    ' Boîte d'impression validée par son bouton OK.
    Private Sub Imprimer(ByVal action As Action)
        Modale(action, Sub(fo) CType(fo.AcceptButton, IButtonControl).PerformClick())
    End Sub

    <Fact>
    Public Sub Liaisons_saisies_et_calcul_du_psi()
        Dim lin = Ouvrir()
        ' Plancher bas sans isolation : épaisseurs seules, plein/creux pour la brique ; psi = itePT(15, 20, 30, 0,29, 0,4).
        Choisir(lin, "plancher bas / mur", "béton à ossature lourde", "brique", "non isolé", "non isolé")
        Assert.Equal({False, False, True, True, True}, Saisies(lin))
        Assert.True(lin.TB_ePB.Visible And lin.TB_emur.Visible And lin.LB_emur_text1.Visible)
        Assert.Equal("0,327", Calculer(lin, "20", "25"))
        ' Mur banché isolé par l'extérieur : Ris et d, pas de plein/creux ; 0,84 + (1,008 − 0,84)·5/10 = 0,924, d > 30 : × 0,88.
        Choisir(lin, "plancher bas / mur", "béton plein", "béton banché", "extérieure", "sous face")
        Assert.Equal("", lin.TB_psi.Text)
        Assert.Equal({True, True, False, True, True}, Saisies(lin))
        Assert.Equal("0,813", Calculer(lin, "20", "25", "2", "40"))

        ' Plancher intermédiaire : pas d'isolation de plancher. Vérifié à la main, abaque brique / béton plein
        ' isolé par l'intérieur, plein (0,84 0,73 / 1,0 0,89) : Ris 2 → 0,785 et 0,945 ; ePB 18 entre 15 et 20 →
        ' 0,785 + 0,16 × 3/5 = 0,881.
        Choisir(lin, "plancher intermédiaire / mur", "béton plein", "brique", "intérieure")
        Assert.Equal({True, False, True, False, True}, Saisies(lin))
        Assert.Equal("non isolé", lin.CB_isoPB.Text)
        lin.RB_plein.Checked = True
        Assert.Equal("0,881", Calculer(lin, "18", "25", "2"))
        ' Un dallage n'a pas d'abaque en plancher intermédiaire.
        Choisir(lin, "plancher intermédiaire / mur", "dallage", "béton banché", "non isolé")
        Assert.True(lin.LB_comb.Visible)
        Assert.False(lin.Button1.Visible Or lin.TB_psi.Visible)

        ' Plancher haut isolé par dessus sous un mur non isolé : Ris de 1 à 5 ; Ris 5, ePB 20, creux →
        ' 0,76 + (1,02 − 0,76)·5/15.
        Choisir(lin, "plancher haut / mur", "béton à ossature lourde", "brique", "non isolé", "par dessus")
        lin.RB_creux.Checked = True
        Assert.Equal({True, False, True, True, True}, Saisies(lin))
        Assert.True(lin.LB_Ris_text2.Visible)
        Assert.Equal("0,847", Calculer(lin, "20", "25", "5"))
        ' Mur banché sur béton plein, sans isolation : pas de Ris ni de plein/creux ; 0,25 + 0,1 × 15/15.
        Choisir(lin, "plancher haut / mur", "béton plein", "béton banché", "non isolé", "non isolé")
        Assert.Equal({False, False, False, True, True}, Saisies(lin))
        Assert.Equal("0,35", Calculer(lin, "30", "20"))

        ' Plancher trop épais : l'avertissement, la case en rouge, pas de psi.
        Assert.Equal("0", Calculer(lin, "35", "20"))
        Assert.True(lin.LB_epPB_OK2.Visible)
        Assert.Equal(Drawing.Color.LightCoral, lin.TB_ePB.BackColor)
    End Sub

    <Fact>
    Public Sub Feuille_de_calcul_impression_aide_et_remise_a_zero()
        Dim lin = Ouvrir()
        Assert.Equal("Vous devez réaliser un calcul avant de pouvoir afficher la feuille de calcul", Message(Sub() Clic(lin.PictureBox7)))
        ' Béton de granulats sur béton plein, isolé par l'extérieur, creux : Ris 1, emur 30 → 0,437.
        Choisir(lin, "plancher bas / mur", "béton plein", "béton de granulats", "extérieure", "non isolé")
        Assert.Equal("0,437", Calculer(lin, "20", "30", "1", "10"))

        Dim avant = PagesImprimees(-1)
        Dim feuille As String() = Nothing
        Dim image As Boolean
        Modale(Sub() Clic(lin.PictureBox7),
               Sub(fo)
                   Dim s = CType(fo, DepFeuilleCalcLiné)
                   feuille = {s.LBL_type.Text, s.LBL_PB.Text, s.LBL_mur.Text, s.LBL_epPB.Text, s.LBL_epmur.Text, s.LBL_Ris.Text, s.LBL_d.Text, s.LBL_creux.Text, s.LBL_psi.Text, s.Label16.Text, s.Label15.Text}
                   image = s.PB_Feuille.Image IsNot Nothing And s.PB_min.Image IsNot Nothing
                   Imprimer(Sub() Clic(s.PictureBox2))
                   Clic(s.PictureBox1)
               End Sub)
        Assert.Equal({"plancher bas / mur", "béton plein", "béton de granulats", "20", "30", "1", "10", "Les parois sont creuses.", "0,437", "Société Test", "Le " & Date.Today},
                     feuille)
        Assert.True(image)
        Assert.True(PagesImprimees(avant) > avant)

        avant = PagesImprimees(-1)
        Imprimer(Sub() Clic(lin.PictureBox4))
        Assert.True(PagesImprimees(avant) > avant)

        Clic(lin.PictureBox5)
        Assert.True(F.Dép_Liné_Feuille_Aide.Visible)
        Assert.NotNull(F.Dép_Liné_Feuille_Aide.PictureBox1.Image)
        Clic(F.Dép_Liné_Feuille_Aide.PictureBox2)
        Assert.False(Application.OpenForms.OfType(Of Dép_Liné_Feuille_Aide)().Any())
        Clic(lin.PictureBox8)
        Assert.True(F.FAQ.Visible)
        lin.BT_MOD_MUR.PerformClick()
        Assert.True(F.DepAcceuilMur.Visible)

        ' Remise à zéro : l'état du chargement, plus de feuille de calcul.
        Clic(lin.PictureBox6)
        Assert.Equal({"", "0", "0"}, {lin.TB_psi.Text, lin.TB_ePB.Text, lin.TB_d.Text})
        Assert.False(lin.TB_ePB.Visible Or lin.TB_d.Visible Or lin.Button1.Visible Or lin.CB_PB.Visible)
        Assert.Equal(Drawing.Color.White, lin.TB_ePB.BackColor)
        Assert.StartsWith("Vous devez réaliser un calcul", Message(Sub() Clic(lin.PictureBox7)))

        Clic(lin.PictureBox3)
        Assert.True(F.DepAcceuilGenerale.Visible)
        Assert.False(Application.OpenForms.OfType(Of PageAcceuilLineique)().Any())
    End Sub

    <Fact>
    Public Sub Enregistrer_envoie_le_psi_au_tableau_global()
        Dim lin = Ouvrir()
        Choisir(lin, "plancher bas / mur", "béton plein", "béton de granulats", "extérieure", "non isolé")
        Assert.Equal("0,437", Calculer(lin, "20", "30", "1", "10"))
        lin.Button2.PerformClick()
        lin.Button3.PerformClick()
        Assert.True(F.dep_global.Visible)
        Dim g = F.dep_global.DataGridView1
        Dim r = g.Rows(g.RowCount - 2)
        Assert.Equal("Linéique 1", r.Cells("nom").Value)
        Assert.Equal(0.437, CDbl(r.Cells("U").Value), 6)
        Assert.Equal(1, CInt(r.Cells("nombre").Value))
        Assert.Equal(Drawing.Color.LightCoral, r.Cells("S").Style.BackColor)
    End Sub

    <Fact>
    Public Sub Bornes_des_saisies_selon_la_liaison()
        Dim lin = Ouvrir()
        ' Mur en béton de granulats sur plancher bas : jusqu'à 40 cm ; ailleurs 30.
        Choisir(lin, "plancher bas / mur", "dallage", "béton de granulats", "intérieure", "non isolé")
        Assert.True(lin.LB_emur_text2.Visible)
        lin.TB_emur.Text = "35"
        Evenement(lin.TB_emur, "OnValidated")
        Assert.False(lin.LB_epmur_OK2.Visible)
        Choisir(lin, "plancher bas / mur", "dallage", "brique", "intérieure", "non isolé")
        Evenement(lin.TB_emur, "OnValidated")
        Assert.True(lin.LB_epmur_OK2.Visible)
        Assert.Equal(Drawing.Color.LightCoral, lin.TB_emur.BackColor)
        lin.TB_emur.Text = "2O"
        Evenement(lin.TB_emur, "OnValidated")
        Assert.True(lin.LB_epmur_OK3.Visible And Not lin.LB_epmur_OK2.Visible)
        ' Ris : de 1 à 3 ici (point changé en virgule), de 1 à 5 seulement en plancher haut par dessus, mur non isolé.
        lin.TB_Ris.Text = "4.5"
        Evenement(lin.TB_Ris, "OnValidated")
        Assert.Equal("4,5", lin.TB_Ris.Text)
        Assert.True(lin.LB_Ris_OK2.Visible)
        lin.TB_Ris.Text = "0,5"
        Evenement(lin.TB_Ris, "OnValidated")
        Assert.True(lin.LB_Ris_OK1.Visible And Not lin.LB_Ris_OK2.Visible)
        Choisir(lin, "plancher haut / mur", "béton plein", "brique", "non isolé", "par dessus")
        lin.TB_Ris.Text = "4,5"
        Evenement(lin.TB_Ris, "OnValidated")
        Assert.False(lin.LB_Ris_OK2.Visible Or lin.LB_Ris_OK1.Visible)
        Assert.Equal(Drawing.Color.White, lin.TB_Ris.BackColor)
        ' d : positif et numérique ; un d refusé ne donne aucun psi.
        Choisir(lin, "plancher haut / mur", "béton plein", "brique", "extérieure", "sous face")
        lin.TB_d.Text = "-2"
        Evenement(lin.TB_d, "OnValidated")
        Assert.True(lin.LB_d_OK1.Visible)
        Assert.Equal("la valeur de d n'est pas recevable", Message(Sub() Calculer(lin, "20", "25", "2", "x")))
        Assert.True(lin.LB_d_OK2.Visible)
        Assert.Equal("0", lin.TB_psi.Text)
        ' Ossature lourde sous un mur préfabriqué : pas d'abaque.
        Choisir(lin, "plancher haut / mur", "béton à ossature lourde", "béton préfabriqué lourd", "extérieure", "sous face")
        Assert.True(lin.LB_comb.Visible And Not lin.Button1.Visible)
    End Sub

    <Fact>
    Public Sub Distance_d_au_dela_de_30_et_valeurs_du_chemin_d()
        Dim lin = Ouvrir()
        ' Plancher haut, béton de granulats isolé par l'extérieur et par dessus, plein, emur 30 : 0,948 ;
        ' d = 30,5 > 30 : × 0,9.
        Choisir(lin, "plancher haut / mur", "béton plein", "béton de granulats", "extérieure", "par dessus")
        lin.RB_plein.Checked = True
        Assert.Equal("0,948", Calculer(lin, "20", "30", "2", "30"))
        Assert.Equal("0,853", Calculer(lin, "20", "30", "2", "30,5"))
        ' Brique sur ossature lourde isolée par dessus : mêmes valeurs avec ou sans d (0,46 → 0,575 ; 0,31 → 0,3875).
        Choisir(lin, "plancher bas / mur", "béton à ossature lourde", "brique", "extérieure", "par dessus")
        lin.RB_plein.Checked = True
        Assert.Equal("0,575", Calculer(lin, "20", "30", "2", "10"))
        lin.RB_creux.Checked = True
        Assert.Equal("0,349", Calculer(lin, "20", "25", "2", "10"))
    End Sub
End Class
