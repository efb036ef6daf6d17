Imports System.Reflection

''' <summary>
''' Each test drives the wall screen through the program's default form instances: it clicks buttons
''' and reads the text boxes as a user would. Every test starts from a fresh Accueil through Ouvrir.
''' The assembly attribute in Outils turns off parallel runs, so these tests never share the open
''' forms at the same moment.
''' </summary>
Public Class MurTests

    ' Accueil → Form1 → Déperditions → Mur, sur les bibliothèques par défaut (_ini).
    Private Function Ouvrir() As Global.PrireNo.DepAcceuilMur
        ' Deleting the user copies of the three wall libraries makes the lists come from the
        ' defaults. Composer depends on this, because it expects "Parpaing creux" and "Laine de
        ' verre" as the first entry on Button_10.
        For Each nom In {"Bibli_Iso_mur.xml", "Bibli_StrucPort.xml", "Bibli_Habillage.xml"}
            File.Delete(Path.Combine(Bibliotheque, nom))
        Next
        ' Demarrer disposes every open form and shows a new Accueil. The default instances reached
        ' through F are then created afresh when next used.
        Demarrer()
        ' Clic raises OnClick by reflection, since a PictureBox has no PerformClick.
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Clic(F.DepAcceuilGenerale.PictureBox011)
        Assert.True(F.DepAcceuilMur.Visible)
        Return F.DepAcceuilMur
    End Function

    ' Lance l'action ; la fenêtre modale qu'elle ouvre (nom de type donné) est passée à agir, qui la ferme.
    Private Sub Modale(ByVal action As Action, ByVal type As String, ByVal agir As Action(Of Form))
        ' vue records whether the expected form was ever seen. If it was not, the assertion at the
        ' end fails, with the type name as its message.
        Dim vue = False
        ' A WinForms Timer ticks on the UI thread. The modal loop started by ShowDialog inside
        ' action keeps pumping messages, so this handler runs while action is still blocked.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fo As Form In Application.OpenForms
                                   ' Forms are matched by the name of their runtime type, so the
                                   ' tests can recognise a form whose type they never reference.
                                   If fo.GetType().Name = type And fo.Visible Then
                                       ' The timer is stopped before agir runs, so a later tick
                                       ' cannot call agir a second time on the same form.
                                       t.Stop()
                                       vue = True
                                       ' agir must close the form. If it does not, the modal call
                                       ' never returns and action() hangs.
                                       agir(fo)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        ' Stopping again covers the case where no form appeared, so the timer does not keep
        ' polling during later steps.
        t.Stop()
        Assert.True(vue, type)
    End Sub

    ' Texte de la boîte de message ouverte par l'action, fermée par OK.
    Private Function Message(ByVal action As Action) As String
        Dim texte As String = Nothing
        Modale(action, "MessageBoxForm", Sub(fo)
                                              ' If the message form has no msgbox_text field,
                                              ' GetField returns Nothing, and GetValue then
                                              ' throws.
                                              texte = fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)
                                              ' Setting DialogResult on a modal form closes it, so
                                              ' the call that showed it returns OK.
                                              fo.DialogResult = DialogResult.OK
                                          End Sub)
        Return texte
    End Function

    ' Mur de 3 couches : parpaing creux (20 cm, λ 0,95) et laine de verre (10 cm, λ 0,035) de la
    ' bibliothèque, plâtre saisi (1,5 cm, λ 0,5).
    Private Sub Composer(ByVal mur As Global.PrireNo.DepAcceuilMur)
        mur.CB_nombre_comp.Text = "_ 3 composants _"
        ' Button_1 selects row 1. Button_20 then opens the "Structure Porteuse" category, whose
        ' first material appears on Button_10.
        mur.Button_1.PerformClick()
        mur.Button_20.PerformClick()
        Assert.Equal("Parpaing creux", mur.Button_10.Text)
        mur.Button_10.PerformClick()
        mur.Button_2.PerformClick()
        mur.Button_19.PerformClick()
        Assert.Equal("Laine de verre", mur.Button_10.Text)
        mur.Button_10.PerformClick()
        ' Row 3 is typed by hand. The thickness uses a dot ("1.5") and the conductivity a comma
        ' ("0,5"). The test later reads "1,5" back, so validation rewrites the dot as a decimal
        ' comma.
        mur.TB_typecomp_3.Text = "plâtre"
        mur.TB_ep_3.Text = "1.5"
        ' Setting Text does not raise Validated without a change of focus, so OnValidated is
        ' invoked directly.
        Evenement(mur.TB_ep_3, "OnValidated")
        mur.TB_lambda_3.Text = "0,5"
        Evenement(mur.TB_lambda_3, "OnValidated")
        mur.Button_calculer.PerformClick()
    End Sub

    <Fact>
    Public Sub Calcul_de_trois_couches_dont_deux_de_la_bibliotheque()
        Dim mur = Ouvrir()
        Composer(mur)
        ' A library pick fills all four fields of its row: component type, material, thickness in
        ' cm and conductivity.
        Assert.Equal({"parpaing", "Parpaing creux", "20", "0,95", "isolant", "Laine de verre", "10", "0,035", "1,5"},
                     {mur.TB_typecomp_1.Text, mur.TB_typemat_1.Text, mur.TB_ep_1.Text, mur.TB_lambda_1.Text, mur.TB_typecomp_2.Text, mur.TB_typemat_2.Text, mur.TB_ep_2.Text, mur.TB_lambda_2.Text, mur.TB_ep_3.Text})
        ' R = e / λ arrondi à 0,01 : 0,21 + 2,86 + 0,03 = 3,10 ; U = 1 / (3,10 + 0,17) = 0,31 ;
        ' sur local non chauffé 1 / (3,10 + 0,26) = 0,30.
        Assert.Equal({"R1 =  0,21  m².K/W", "R2 =  2,86  m².K/W", "R3 =  0,03  m².K/W", "Eptot =  31,5  cm", " Umur =  0,31  W/m².K"},
                     {mur.TB_Rcomp_1.Text, mur.TB_Rcomp_2.Text, mur.TB_Rcomp_3.Text, mur.TB_ResultatEp.Text, mur.TB_ResultatU.Text})
        Assert.True(mur.TB_ResultatU.Visible)
        ' Only one of the two U boxes is shown at a time. Ticking CBox_LNC swaps them and fills
        ' the LNC value without another click on Calculer.
        Assert.False(mur.TB_ResultatU_LNC.Visible)
        mur.CBox_LNC.Checked = True
        ' 1 / 3,36 = 0,2976, which rounds to 0,30 and is displayed as "0,3".
        Assert.Equal(" Umur =  0,3  W/m².K", mur.TB_ResultatU_LNC.Text)
        Assert.True(mur.TB_ResultatU_LNC.Visible)
        Assert.False(mur.TB_ResultatU.Visible)
        ' La coupe : 5 px par cm, couches jointives.
        Assert.Equal({True, True, True, False}, {mur.PB_1.Visible, mur.PB_2.Visible, mur.PB_3.Visible, mur.PB_4.Visible})
        ' At 5 px per cm, 20 cm gives 100 px and 10 cm gives 50 px.
        Assert.Equal({100, 50, 1000}, {mur.PB_1.Width, mur.PB_2.Width, mur.PB_2.Left})
        ' Une lettre dans une épaisseur : le message et la ligne en rouge.
        mur.TB_ep_3.Text = "a"
        Assert.Equal("la valeur de l'épaisseur à la ligne 3 est invalide", Message(Sub() Evenement(mur.TB_ep_3, "OnValidated")))
        Assert.Equal(Drawing.Color.LightCoral, mur.TB_ep_3.BackColor)
        ' A rejected entry also hides the drawing of the section.
        Assert.False(mur.PB_1.Visible)
        ' Calculer la refuse avant toute conversion.
        Assert.Equal("Attention, vous avez oublié de renseigner une valeur", Message(Sub() mur.Button_calculer.PerformClick()))
    End Sub

    <Fact>
    Public Sub Remise_a_zero_impression_feuille_aide_et_ecrans()
        Dim mur = Ouvrir()
        ' Before any calculation, the sheet icon only shows this message and does not open the
        ' sheet.
        Assert.Equal("Vous devez réaliser une étude afin d'avoir accès à cette page", Message(Sub() Clic(mur.PictureBox7)))
        Composer(mur)
        ' After Composer, the same icon opens the sheet modally. The checks run inside agir while
        ' the sheet is open, and clicking its PictureBox1 is what closes it, which Modale needs in
        ' order to return.
        Modale(Sub() Clic(mur.PictureBox7), "Dép_Mur_Feuille_Calcul",
               Sub(fo)
                   Dim s = CType(fo, Global.PrireNo.Dép_Mur_Feuille_Calcul)
                   Assert.Equal(3, s.DGV_couches.RowCount)
                   ' Row index 1 is the second layer: number, type, material, thickness,
                   ' conductivity and R.
                   Assert.Equal({"2", "isolant", "Laine de verre", "10", "0,035", "R2 =  2,86  m².K/W"},
                                s.DGV_couches.Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
                   ' 0,17 is the surface resistance for an outside wall. The company name comes
                   ' from the info.txt written by Demarrer.
                   Assert.Equal({"Mur sur l'extérieur", "0,17", "Eptot =  31,5  cm", " Umur =  0,31  W/m².K", "Société Test", "Le " & Date.Today},
                                {s.LBL_paroi.Text, s.LBL_Rs.Text, s.LBL_ep.Text, s.LBL_U.Text, s.Label16.Text, s.Label15.Text})
                   Clic(s.PictureBox1)
               End Sub)

        ' With a negative argument, PagesImprimees returns the current PDF count at once, without
        ' waiting.
        Dim avant = PagesImprimees(-1)
        Modale(Sub() Clic(mur.PictureBox4), "DialogForm", Sub(fo) fo.DialogResult = DialogResult.OK)
        ' PagesImprimees polls up to 60 × 500 ms = 30 s for a new PDF file; if none appears it
        ' returns avant, and the assertion fails.
        Assert.True(PagesImprimees(avant) > avant)

        Clic(mur.PictureBox6)
        ' The reset brings the screen back to one component and clears every field and result.
        Assert.Equal({"", "", "", "", "_ 1 composant _", "", "", ""},
                     {mur.TB_typemat_1.Text, mur.TB_ep_1.Text, mur.TB_lambda_2.Text, mur.TB_Rcomp_1.Text, mur.CB_nombre_comp.Text, mur.TB_ResultatEp.Text, mur.TB_ResultatU.Text, mur.TB_ResultatU_LNC.Text})
        Assert.False(mur.PB_1.Visible)
        Assert.Equal("Vous devez réaliser une étude afin d'avoir accès à cette page", Message(Sub() Clic(mur.PictureBox7)))

        Clic(mur.PictureBox5)
        Assert.True(F.DepMurAide.Visible)
        Assert.NotNull(F.DepMurAide.PictureBox1.Image)
        Clic(mur.PictureBox8)
        Assert.True(F.FAQ.Visible)
        ' The library window opens modally and is closed directly.
        Modale(Sub() Clic(mur.PictureBox9), "DepBibli_mur", Sub(fo) fo.Close())
        mur.BT_MOD_LIN.PerformClick()
        Assert.True(F.PageAcceuilLineique.Visible)
        mur.BT_MOD_PLAF.PerformClick()
        Assert.True(F.DepAcceuilPlafond.Visible)
        mur.BT_MOD_PLANCH.PerformClick()
        Assert.True(F.DepAcceuilPlancher.Visible)
        ' The wall screen hides its own module button.
        Assert.False(mur.BT_MOD_MUR.Visible)
        ' PictureBox10 disposes the wall screen and brings back the general déperditions page.
        Clic(mur.PictureBox10)
        Assert.True(mur.IsDisposed)
        Assert.True(F.DepAcceuilGenerale.Visible)
    End Sub

    <Fact>
    Public Sub Enregistrer_ajoute_le_mur_au_tableau_global()
        Dim mur = Ouvrir()
        Dim g = F.dep_global.DataGridView1
        ' n is one less than the row count. The asserts below find Mur 1 at index n and Mur 2 at n
        ' + 1.
        Dim n = g.RowCount - 1
        mur.Button1.PerformClick()
        ' A save without a calculation still adds one row to the global grid.
        Assert.Equal(n + 1, g.RowCount)
        Composer(mur)
        mur.Button1.PerformClick()
        mur.CBox_LNC.Checked = True
        ' With CBox_LNC ticked, the value saved is the LNC U (0,3) and not 0,31.
        mur.Button1.PerformClick()
        Assert.Equal({"Mur 1", "0,31", "1", "Mur 2", "0,3"},
                     {g.Rows(n).Cells("nom").Value, CStr(g.Rows(n).Cells("U").Value), CStr(g.Rows(n).Cells("nombre").Value), g.Rows(n + 1).Cells("nom").Value, CStr(g.Rows(n + 1).Cells("U").Value)})
        Assert.Equal(Drawing.Color.LightCoral, g.Rows(n).Cells("S").Style.BackColor)
        ' Button2 brings the global table to the front.
        mur.Button2.PerformClick()
        Assert.True(F.dep_global.Visible)
    End Sub

    <Fact>
    Public Sub Retour_des_materiaux_aux_categories_puis_fermeture()
        Dim mur = Ouvrir()
        mur.Button_1.PerformClick()
        mur.Button_21.PerformClick()
        Assert.True(mur.Button_10.Visible)
        ' The first BT_retour goes from the material list back to the category buttons.
        mur.BT_retour.PerformClick()
        Assert.Equal({False, True, True, True, True, True},
                     {mur.Button_10.Visible, mur.Button_19.Visible, mur.Button_20.Visible, mur.Button_21.Visible, mur.Button_22.Visible, mur.BT_retour.Visible})
        Assert.Equal("Structure Porteuse", mur.Button_20.Text)
        ' Les catégories ouvrent de nouveau leur liste (Dispo remis à False).
        mur.Button_20.PerformClick()
        Assert.Equal("Parpaing creux", mur.Button_10.Text)
        mur.BT_retour.PerformClick()
        ' The second BT_retour hides the categories and the return button.
        mur.BT_retour.PerformClick()
        Assert.Equal({False, False}, {mur.Button_19.Visible, mur.BT_retour.Visible})
        ' Une valeur oubliée : le message, rien n'est calculé.
        Assert.Equal("Attention, vous avez oublié de renseigner une valeur", Message(Sub() mur.Button_calculer.PerformClick()))
        ' A refused calculation leaves the U box empty.
        Assert.Equal("", mur.TB_ResultatU.Text)
    End Sub
End Class
