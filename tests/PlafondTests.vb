Imports System.Reflection

Public Class PlafondTests

    ' Accueil → Form1 → Déperditions → Plafond.
    Private Function Ouvrir() As Global.PrireNo.DepAcceuilPlafond
        Demarrer()
        ' Première installation : seules les listes par défaut (_ini).
        For Each fichier In {"Bibli_Parement", "Bibli_Dalle_Plafond", "Bibli_Iso_Plafond", "Bibli_Revet_Plafond"}
            File.Delete(Global.PrireNo.GlobalVar.bibpath.Replace("\", "/") & "/" & fichier & ".xml")
        Next
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Clic(F.DepAcceuilGenerale.PictureBox013)
        Assert.True(F.DepAcceuilPlafond.Visible)
        Return F.DepAcceuilPlafond
    End Function

    ' Lance l'action ; chaque dialogue modal qui s'ouvre pendant ce temps est fermé : une boîte de
    ' message par OK (le texte de la première est rendu), un autre dialogue par « dedans ».
    Private Function Dialogue(ByVal action As Action, Optional ByVal dedans As Action(Of Form) = Nothing) As String
        Dim texte As String = Nothing
        Dim avant = Application.OpenForms.Cast(Of Form).Where(Function(fo) fo.Visible).ToList()
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fo As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If fo.Visible AndAlso Not avant.Contains(fo) Then
                                       avant.Add(fo)
                                       If fo.GetType().Name = "MessageBoxForm" Then
                                           If texte Is Nothing Then texte = fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)
                                           fo.DialogResult = DialogResult.OK
                                       Else
                                           dedans(fo)
                                       End If
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return texte
    End Function

    ' Ligne → catégorie → matériau (bouton de la liste), comme l'utilisateur.
    Private Sub Couche(ByVal p As Global.PrireNo.DepAcceuilPlafond, ByVal ligne As Button, ByVal categorie As Button, ByVal materiau As Button)
        ligne.PerformClick()
        categorie.PerformClick()
        materiau.PerformClick()
    End Sub

    ' Plâtre 1,3 cm λ 0,25 ; polystyrène 10 cm λ 0,038 ; lame d'air portée à 2 cm (λ 0,022).
    Private Sub TroisCouches(ByVal p As Global.PrireNo.DepAcceuilPlafond)
        p.CB_nombre_comp.Text = "_ 3 composants _"
        Couche(p, p.Button_1, p.Button_19, p.Button_10)
        Couche(p, p.Button_2, p.Button_21, p.Button_15)
        p.Button_3.PerformClick()
        p.Button_23.PerformClick()
        p.TB_ep_3.Text = "2"
        Evenement(p.TB_ep_3, "OnValidated")
        p.Button_calculer.PerformClick()
    End Sub

    <Fact>
    Public Sub Trois_couches_donnent_R_epaisseur_et_U()
        Dim p = Ouvrir()
        TroisCouches(p)
        Assert.Equal({"Plaque de plâtre", "1,3", "0,25", "Polystyrène expansé", "10", "0,038", "Lame d'air", "2", "0,022"},
                     {p.TB_typemat_1.Text, p.TB_ep_1.Text, p.TB_lambda_1.Text, p.TB_typemat_2.Text, p.TB_ep_2.Text, p.TB_lambda_2.Text, p.TB_typecomp_3.Text, p.TB_ep_3.Text, p.TB_lambda_3.Text})
        ' R = e / λ arrondi : 0,013/0,25 = 0,05 ; 0,10/0,038 = 2,63 ; 0,02/0,022 = 0,91 ;
        ' plafond horizontal en hiver : Rsi + Rse = 0,10 + 0,04 ; U = 1 / 3,73 = 0,27.
        Assert.Equal({"R1 =  0,05  m².K/W", "R2 =  2,63  m².K/W", "R3 =  0,91  m².K/W", "Eptot =  13,3  cm", " Uplafond =  0,27  W/m².K"},
                     {p.TB_Rcomp_1.Text, p.TB_Rcomp_2.Text, p.TB_Rcomp_3.Text, p.TB_ResultatEp.Text, p.TB_ResultatU.Text})
        Assert.True(p.PB_3.Visible)
        Assert.False(p.PB_4.Visible)
        ' Local non chauffé : 0,10 + 0,10, U = 1 / 3,79 = 0,26 dans l'autre case.
        p.CBox_LNC.Checked = True
        p.Button_calculer.PerformClick()
        Assert.True(p.TB_ResultatU_LNC.Visible)
        Assert.Equal(" Uplafond =  0,26  W/m².K", p.TB_ResultatU_LNC.Text)
        ' Une lettre : marquée en rouge avec le message ; une valeur vide : calcul refusé.
        p.TB_lambda_2.Text = "a"
        Assert.Equal("la valeur de la conductivité à la ligne 2 est invalide", Dialogue(Sub() Evenement(p.TB_lambda_2, "OnValidated")))
        Assert.Equal(Drawing.Color.LightCoral, p.TB_lambda_2.BackColor)
        ' Une conductivité nulle écrite « 0,0 » est refusée comme « 0 », à la saisie et au calcul.
        p.TB_lambda_2.Text = "0,0"
        Assert.Equal("Vous ne pouvez pas renseigner une conductivité nulle", Dialogue(Sub() Evenement(p.TB_lambda_2, "OnValidated")))
        Assert.Equal("Attention, vous avez oublié de renseigner une valeur", Dialogue(Sub() p.Button_calculer.PerformClick()))
        p.TB_lambda_2.Text = ""
        Assert.Equal("Attention, vous avez oublié de renseigner une valeur", Dialogue(Sub() p.Button_calculer.PerformClick()))
        Assert.False(p.PB_1.Visible)
    End Sub
    <Fact>
    Public Sub Retour_remise_a_zero_impression_feuille_aide_et_autres_ecrans()
        Dim p = Ouvrir()
        ' Retour : de la liste aux six catégories, puis plus rien.
        p.Button_1.PerformClick()
        p.Button_19.PerformClick()
        Assert.Equal("Plaque de plâtre", p.Button_10.Text)
        p.BT_retour.PerformClick()
        Assert.Equal({False, True, True}, {p.Button_10.Visible, p.Button_24.Visible, p.BT_retour.Visible})
        Assert.Equal("Parement / finition intérieure", p.Button_19.Text)
        p.BT_retour.PerformClick()
        Assert.Equal({False, False}, {p.Button_19.Visible, p.BT_retour.Visible})
        ' La feuille de calcul attend un calcul.
        Const Attente = "Vous devez réaliser une étude afin d'avoir accès à cette page"
        Assert.Equal(Attente, Dialogue(Sub() Clic(p.PictureBox7)))
        TroisCouches(p)
        Dim lignes As String()() = Nothing, valeurs As String() = Nothing
        Dialogue(Sub() Clic(p.PictureBox7),
                 Sub(fo)
                     Dim feuille = DirectCast(fo, Global.PrireNo.Dép_Plafond_Feuille_Calcul)
                     lignes = feuille.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()).ToArray()
                     valeurs = {feuille.LBL_incl.Text, feuille.LBL_cas.Text, feuille.LBL_LNC.Text, feuille.LBL_ep.Text, feuille.LBL_U.Text, feuille.Label16.Text, feuille.Label15.Text}
                     Clic(feuille.PictureBox1)
                 End Sub)
        Assert.Equal({"plâtre", "Plaque de plâtre", "1,3", "0,25", "R1 =  0,05  m².K/W"}, lignes(0))
        Assert.Equal({"Lame d'air", "Air", "2", "0,022", "R3 =  0,91  m².K/W"}, lignes(2))
        Assert.Equal({"Inclinaison < 60°", "Cas Hiver", "Non", "Eptot =  13,3  cm", " Uplafond =  0,27  W/m².K", "Société Test", "Le " & Date.Today},
                     valeurs)

        ' Impression de l'écran sur l'imprimante PDF, par le dialogue d'impression.
        Dim avant = PagesImprimees(-1)
        Dialogue(Sub() Clic(p.PictureBox4), Sub(fo) fo.AcceptButton.PerformClick())
        Assert.Equal(avant + 1, PagesImprimees(avant))

        ' Remise à zéro : plus de U (ni sur local non chauffé), plus de feuille.
        p.CBox_LNC.Checked = True
        p.Button_calculer.PerformClick()
        Clic(p.PictureBox6)
        Assert.Equal({"", "", ""}, {p.TB_ResultatU.Text, p.TB_ResultatU_LNC.Text, p.TB_typemat_1.Text})
        Assert.Equal(Attente, Dialogue(Sub() Clic(p.PictureBox7)))

        ' La bibliothèque (modale) refermée pendant une liste : ni retour ni catégorie restante.
        p.Button_1.PerformClick()
        p.Button_20.PerformClick()
        Dialogue(Sub() Clic(p.PictureBox9), Sub(fo) Clic(DirectCast(fo, Global.PrireNo.DepBibli_Plafond).PictureBox4))
        Assert.Equal({False, False, False}, {p.BT_retour.Visible, p.Button_10.Visible, Champ(p, "Dispo")})

        ' Aide, FAQ, les autres écrans, l'accueil des déperditions.
        Clic(p.PictureBox5)
        Assert.True(F.DepPlafondAide.Visible)
        Assert.NotNull(F.DepPlafondAide.PictureBox1.Image)
        Clic(F.DepPlafondAide.PictureBox6)
        Assert.False(F.DepPlafondAide.Visible)
        Clic(p.PictureBox8)
        Assert.True(F.FAQ.Visible)
        p.BT_MOD_MUR.PerformClick()
        p.BT_MOD_PLANCH.PerformClick()
        p.BT_MOD_LIN.PerformClick()
        Assert.Equal({True, True, True}, {F.DepAcceuilMur.Visible, F.DepAcceuilPlancher.Visible, F.PageAcceuilLineique.Visible})
        Clic(p.PictureBox3)
        Assert.True(p.IsDisposed)
        Assert.True(F.DepAcceuilGenerale.Visible)
    End Sub

    <Fact>
    Public Sub Enregistrer_ajoute_Plafond_1_au_tableau_global()
        Dim p = Ouvrir()
        Dim g = F.dep_global
        Dim n = g.DataGridView1.RowCount
        ' Sans calcul, rien n'est ajouté.
        p.Button1.PerformClick()
        Assert.Equal(n, g.DataGridView1.RowCount)
        TroisCouches(p)
        p.Button1.PerformClick()
        Dim r = g.DataGridView1.Rows(n - 1)
        Assert.Equal({"Plafond 1", "0,27", "1"}, {CStr(r.Cells("nom").Value), CStr(r.Cells("U").Value), CStr(r.Cells("nombre").Value)})
        Assert.Equal(Drawing.Color.LightCoral, r.Cells("S").Style.BackColor)
        p.Button2.PerformClick()
        Assert.True(g.Visible)
    End Sub
End Class
