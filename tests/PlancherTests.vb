Imports System.Xml.Serialization

''' <summary>
''' Floor screen tests. The tests that write a custom soil library remove every user copy in
''' Finally, so the next test sees the default lists.
''' </summary>
Public Class PlancherTests

    ' Accueil → Form1 → Déperditions → Plancher.
    Private Function Ouvrir() As Global.PrireNo.DepAcceuilPlancher
        ' Unlike the wall tests, library copies are not deleted here. Each test calls
        ' SolADixEntrees or EffacerCopies before Ouvrir.
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Deperditions.PerformClick()
        Clic(F.DepAcceuilGenerale.PictureBox012)
        Assert.True(F.DepAcceuilPlancher.Visible)
        Return F.DepAcceuilPlancher
    End Function

    ' Lance l'action ; la première fenêtre modale qu'elle ouvre (message, dialogue d'impression,
    ' feuille) est passée à « agir » ; chacune est ensuite fermée. Rend les textes des messages.
    Private Function Modales(ByVal action As Action, Optional ByVal agir As Action(Of Form) = Nothing) As List(Of String)
        ' vues holds every modal already handled, so a form that is still closing is not taken
        ' again. textes gathers the message texts in the order the messages appeared.
        Dim vues As New List(Of Form), textes As New List(Of String)
        ' An exception thrown inside Tick would surface on the message loop and not in the test.
        ' It is stored here and rethrown once action returns, so a failed assert inside agir fails
        ' the test.
        Dim erreur As Exception = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Modal is true only for forms shown with ShowDialog. LastOrDefault
                               ' takes the last such form in OpenForms that has not been handled
                               ' yet.
                               Dim vue = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not vues.Contains(x))
                               If vue Is Nothing Then Return
                               vues.Add(vue)
                               If vue.GetType().Name = "MessageBoxForm" Then textes.Add(Champ(vue, "msgbox_text"))
                               ' The timer pauses while agir runs, because agir may open its own
                               ' modal and run Modales again with a second timer. Imprimer inside
                               ' the sheet does this.
                               t.Stop()
                               Try
                                   ' Only the first modal goes to agir. Every later one, such as a
                                   ' message that follows, is simply closed.
                                   If vues.Count = 1 AndAlso agir IsNot Nothing Then agir(vue)
                               Catch ex As Exception
                                   erreur = ex
                               End Try
                               ' If agir has already closed the form, for example by clicking the
                               ' sheet's close icon, no DialogResult is set.
                               If vue.Visible Then vue.DialogResult = DialogResult.OK
                               t.Start()
                           End Sub
        t.Start()
        action()
        t.Stop()
        If erreur IsNot Nothing Then Throw erreur
        Return textes
    End Function

    Private Function Message(ByVal action As Action) As String
        ' Returns Nothing when no message box appeared, and the Assert.Equal that uses it then
        ' fails.
        Return Modales(action).FirstOrDefault()
    End Function

    ' Impression par le dialogue : bouton d'acceptation, imprimante par défaut (PDF).
    Private Sub Imprimer(ByVal icone As Control)
        Dim avant = PagesImprimees(-1)
        ' The dialog's AcceptButton is pressed, which sends the page to the default printer.
        Modales(Sub() Clic(icone), Sub(d) d.AcceptButton.PerformClick())
        Assert.True(PagesImprimees(avant) > avant)
    End Sub

    ' Copies de l'utilisateur des bibliothèques du plancher : effacées avant et après chaque test
    ' (la page Bibliothèque en écrit en se fermant), sauf celle du sol, faite de dix entrées, la
    ' dixième (index 9) sur Button_19.
    Private ReadOnly Copies As String() = {"Chape", "Dalle_Plancher", "Iso_Plancher", "Revet_Plancher", "Sol"}

    ''' <summary>
    ''' File.Delete does not throw when a file is absent, so this can run before and after every
    ''' test.
    ''' </summary>
    Private Sub EffacerCopies()
        For Each c In Copies
            File.Delete(Path.Combine(Bibliotheque, "Bibli_" & c & ".xml"))
        Next
    End Sub

    ''' <summary>
    ''' Entry 9 alone has a conductivity of 2 and the others have 1. The λ read back from row 3
    ''' therefore shows which entry was picked.
    ''' </summary>
    Private Sub SolADixEntrees()
        EffacerCopies()
        Dim liste As New List(Of Global.PrireNo.Matériau)
        For i = 0 To 9
            liste.Add(New Global.PrireNo.Matériau With {.Nom = "Sol " & i, .TypeMat = "sable", .lambda = If(i = 9, 2, 1), .Epbase = 100})
        Next
        ' File.Create overwrites any earlier Bibli_Sol.xml.
        Using s = File.Create(Path.Combine(Bibliotheque, "Bibli_Sol.xml"))
            Call New XmlSerializer(GetType(List(Of Global.PrireNo.Matériau))).Serialize(s, liste)
        End Using
    End Sub

    ' Trois composants : chape de la bibliothèque, dalle à la main, sol de la liste (entrée 9) ;
    ' mur 30 cm, plancher 100 m² de périmètre 40 m.
    Private Sub Remplir(ByVal p As Global.PrireNo.DepAcceuilPlancher)
        p.CB_nombre_comp.Text = "_ 3 composants _"
        p.Button_1.PerformClick()
        Assert.Equal({"Chape", "Dalle ", "Isolation du sol", "Revêtement de sol", "Membrane d'étanchéité"},
                     {p.Button_19.Text, p.Button_20.Text, p.Button_21.Text, p.Button_22.Text, p.Button_23.Text})
        p.Button_19.PerformClick()
        Assert.Equal("Chape ciment", p.Button_10.Text)
        p.Button_10.PerformClick()
        Assert.Equal({"chape", "Chape ciment", "5", "1,4"}, {p.TB_typecomp_1.Text, p.TB_typemat_1.Text, p.TB_ep_1.Text, p.TB_lambda_1.Text})
        ' Row 2 is typed without raising Validated, and the calculation still reads these values.
        p.TB_typecomp_2.Text = "dalle"
        p.TB_typemat_2.Text = "Dalle coulée"
        p.TB_ep_2.Text = "20"
        p.TB_lambda_2.Text = "2"
        ' Button_3 selects the last row, which opens the soil list directly with no category step.
        ' Entries 0 and 9 land on Button_10 and Button_19.
        p.Button_3.PerformClick()
        Assert.Equal({"Sol 0", "Sol 9"}, {p.Button_10.Text, p.Button_19.Text})
        p.Button_19.PerformClick()
        Assert.Equal({"sable", "Sol 9", "2"}, {p.TB_typecomp_3.Text, p.TB_typemat_3.Text, p.TB_lambda_3.Text})
        ' The default configuration takes an area and a perimeter: 100 m² and 40 m, with a 30 cm
        ' wall.
        p.TB_Emur.Text = "30"
        p.TB_Box1.Text = "100"
        p.TB_Box2.Text = "40"
    End Sub

    <Fact>
    Public Sub Calcul_hiver_ete_et_dimensions_valeur_refusee()
        ' The soil library must be written before Ouvrir, so the screen finds it when the list is
        ' built.
        SolADixEntrees()
        Try
            Dim p = Ouvrir()
            Remplir(p)
            p.Button_calculer.PerformClick()
            ' R1 = 5 / (100 × 1,4) = 0,04 ; R2 = 20 / (100 × 2) = 0,1 ; Rp = 0,14 + 0,21 (hiver) = 0,35.
            ' dt = λsol × Rp + emur = 2 × 0,35 + 0,30 = 1 ; B' = A / (P / 2) = 100 / 20 = 5 > dt :
            ' U = 2 λ / (π B' + dt) × ln(π B' / dt + 1) = 4 / 16,708 × ln(16,708) = 0,674.
            Assert.Equal({"R1 =  0,04  m².K/W", "R2 =  0,1  m².K/W", "Eptot =  25  cm", " Uplancher =  0,67  W/m².K"},
                         {p.TB_Rcomp_1.Text, p.TB_Rcomp_2.Text, p.TB_ResultatEp.Text, p.TB_ResultatU.Text})
            ' La coupe : chape 5 cm = 25 px, dalle 20 cm = 100 px, le sol en bas.
            Assert.Equal({True, True, True, False}, {p.PB_1.Visible, p.PB_2.Visible, p.PB_3.Visible, p.PB_4.Visible})
            ' At 5 px per cm, 5 cm gives 25 px and 20 cm gives 100 px. The soil picture sits at a
            ' Top of 480.
            Assert.Equal({25, 100, 480}, {p.PB_1.Height, p.PB_2.Height, p.PB_3.Top})

            ' Été : le résultat est périmé jusqu'au calcul suivant ; Rp = 0,28, dt = 0,86 :
            ' U = 4 / (5π + 0,86) × ln(5π / 0,86 + 1) = 0,714.
            p.CB_HIVER_ETE.Text = "Cas Eté"
            ' Changing the season marks the result as outdated and hides the drawing until the
            ' next calculation.
            Assert.True(p.LBL_recalc.Visible)
            Assert.False(p.PB_1.Visible)
            p.Button_calculer.PerformClick()
            Assert.False(p.LBL_recalc.Visible)
            Assert.Equal(" Uplancher =  0,71  W/m².K", p.TB_ResultatU.Text)

            ' L × l = 2 × 1,5 : B' = 3 / 3,5 = 0,857 ≤ dt : U = λ / (0,457 B' + dt) = 2 / 1,2517 = 1,6.
            p.CB_choix_config.Text = "Dimension L x l"
            ' Switching to L × l relabels the first box in metres and resets the wall thickness
            ' and both boxes to "0".
            Assert.Equal({"L =", "m", "0", "0", "0"}, {p.LB_box1.Text, p.LB_box1_unit.Text, p.TB_Emur.Text, p.TB_Box1.Text, p.TB_Box2.Text})
            p.TB_Emur.Text = "30"
            p.TB_Box1.Text = "2"
            p.TB_Box2.Text = "1.5"
            Evenement(p.TB_Box2, "OnValidated")
            ' Validation rewrites "1.5" with a decimal comma.
            Assert.Equal("1,5", p.TB_Box2.Text)
            p.Button_calculer.PerformClick()
            ' This branch's text has no leading space, unlike the " Uplancher" of the area and
            ' perimeter case.
            Assert.Equal("Uplancher =  1,6  W/m².K", p.TB_ResultatU.Text)

            ' Valeur non numérique : message, en rouge ; conductivité nulle : calcul refusé.
            p.TB_lambda_2.Text = "abc"
            Assert.Equal("la valeur de la conductivité à la ligne 2 est invalide", Message(Sub() Evenement(p.TB_lambda_2, "OnValidated")))
            Assert.Equal(Drawing.Color.LightCoral, p.TB_lambda_2.BackColor)
            ' A conductivity of "0" passes this point but is refused at calculation with the
            ' generic message. The LB_lambda_2 label is coloured LightCoral.
            p.TB_lambda_2.Text = "0"
            Assert.Equal("Attention, vous avez oublié de renseigner une valeur", Message(Sub() p.Button_calculer.PerformClick()))
            Assert.Equal(Drawing.Color.LightCoral, p.LB_lambda_2.BackColor)
            Assert.False(p.PB_1.Visible)
        Finally
            ' Runs even when an assert fails, so the ten-entry soil file never reaches another
            ' test.
            EffacerCopies()
        End Try
    End Sub

    <Fact>
    Public Sub Remise_a_zero_impression_feuille_aide_et_autres_pages()
        SolADixEntrees()
        Try
            Dim p = Ouvrir()
            Assert.Equal("Vous devez réaliser une étude afin d'avoir accès à cette page", Message(Sub() Clic(p.PictureBox7)))
            Remplir(p)
            p.Button_calculer.PerformClick()

            ' Prints the screen itself, before the calculation sheet is opened.
            Imprimer(p.PictureBox4)

            Dim lignes As String()() = Nothing
            Dim textes As String() = Nothing
            ' Inside agir, Imprimer opens a nested print dialog while this timer is paused, so
            ' only the inner Modales handles it. PictureBox1 then closes the sheet, and Visible
            ' being false skips the OK.
            Modales(Sub() Clic(p.PictureBox7),
                   Sub(fo)
                       Dim f = CType(fo, Global.PrireNo.Dép_Plancher_Feuille_Calcul)
                       lignes = f.DGV_couches.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()).ToArray()
                       textes = {f.LBL_cas.Text, f.Label7.Text, f.LBL_box1.Text, f.LBL_box2.Text, f.LBL_emur.Text, f.LBL_ep.Text, f.LBL_U.Text, f.LBL_societe.Text, f.LBL_date.Text}
                       Imprimer(f.PictureBox2)
                       Clic(f.PictureBox1)
                   End Sub)
            Assert.Equal({"1", "chape", "Chape ciment", "5", "1,4", "R1 =  0,04  m².K/W"}, lignes(0))
            ' The soil row shows its conductivity but leaves thickness and R empty.
            Assert.Equal({"3", "sable", "Sol 9", "", "2", ""}, lignes(2))
            ' The sheet repeats the inputs as "Aire", "Per" and "Epm" along with the results.
            Assert.Equal({"Cas Hiver", "Aire du Plancher :", "Aire = 100 m²", "Per = 40 m", "Epm = 30 cm", "Eptot =  25  cm",
                          " Uplancher =  0,67  W/m².K", "Société Test", "Le " & Date.Today}, textes)

            Clic(p.PictureBox5)
            Assert.True(F.DepPlancherAide.Visible)
            Assert.NotNull(F.DepPlancherAide.PictureBox1.Image)
            ' PictureBox2 hides the help page.
            Clic(F.DepPlancherAide.PictureBox2)
            Assert.False(F.DepPlancherAide.Visible)

            Clic(p.PictureBox6)
            Assert.Equal({"", "", "", "", "0", "0"}, {p.TB_typemat_1.Text, p.TB_lambda_3.Text, p.TB_ResultatU.Text, p.TB_ResultatEp.Text, p.TB_Emur.Text, p.TB_Box1.Text})
            ' The floor reset falls back to two components, where the wall reset gives one.
            Assert.Equal("_ 2 composants _", p.CB_nombre_comp.Text)
            Assert.False(p.PB_1.Visible)
            Assert.Equal("Vous devez réaliser une étude afin d'avoir accès à cette page", Message(Sub() Clic(p.PictureBox7)))

            Dim bibli As Form = Nothing
            ' agir only captures the library form. Modales then closes it with OK, since it is
            ' still visible.
            Modales(Sub() Clic(p.PictureBox9), Sub(fo) bibli = fo)
            Assert.IsType(Of Global.PrireNo.DepBibli_Plancher)(bibli)
            Clic(p.PictureBox8)
            Assert.True(F.FAQ.Visible)
            p.BT_MOD_MUR.PerformClick()
            Assert.True(F.DepAcceuilMur.Visible)
            p.BT_MOD_PLAF.PerformClick()
            Assert.True(F.DepAcceuilPlafond.Visible)
            p.BT_MOD_LIN.PerformClick()
            Assert.True(F.PageAcceuilLineique.Visible)
            ' PictureBox10 disposes the floor screen and shows the general page.
            Clic(p.PictureBox10)
            Assert.True(p.IsDisposed)
            Assert.True(F.DepAcceuilGenerale.Visible)
        Finally
            EffacerCopies()
        End Try
    End Sub

    <Fact>
    Public Sub Enregistrer_ajoute_le_plancher_au_tableau_global()
        SolADixEntrees()
        Try
            Dim p = Ouvrir()
            ' Setting the default instance to Nothing gives a new, empty global table, so the
            ' first save lands on row 0.
            F.dep_global = Nothing
            Remplir(p)
            p.Button_calculer.PerformClick()
            p.Button1.PerformClick()
            p.Button2.PerformClick()
            Dim g = F.dep_global
            Assert.True(g.Visible)
            Dim r = g.DataGridView1.Rows(0)
            Assert.Equal({"Plancher 1", "0,67", "1"}, {CStr(r.Cells("nom").Value), CStr(r.Cells("U").Value), CStr(r.Cells("nombre").Value)})
            Assert.Equal(Drawing.Color.LightCoral, r.Cells("S").Style.BackColor)
            ' A second save without a new calculation adds another row, numbered Plancher 2.
            p.Button1.PerformClick()
            Assert.Equal("Plancher 2", g.DataGridView1.Rows(1).Cells("nom").Value)
        Finally
            EffacerCopies()
        End Try
    End Sub

    <Fact>
    Public Sub Couches_de_chaque_liste_et_membrane_par_defaut()
        ' Only the default lists are used here, so the material names below come from them.
        EffacerCopies()
        Try
            Dim p = Ouvrir()
            p.CB_nombre_comp.Text = "_ 5 composants _"
            p.Button_1.PerformClick()
            p.Button_22.PerformClick()
            p.Button_12.PerformClick()
            p.Button_2.PerformClick()
            ' The membrane category fills row 2 as soon as it is clicked ("Mousse en
            ' polyéthylène", 0 cm, 0,050), so no material button is pressed before Button_3. The
            ' type is asserted as "Membrane d'étanchéïté", a spelling that differs from the
            ' category button's text.
            p.Button_23.PerformClick()
            p.Button_3.PerformClick()
            p.Button_21.PerformClick()
            p.Button_11.PerformClick()
            p.Button_4.PerformClick()
            p.Button_20.PerformClick()
            p.Button_10.PerformClick()
            ' Button_5 is the last row, so it opens the soil list directly. Row 5's thickness is
            ' not asserted.
            p.Button_5.PerformClick()
            Assert.Equal("Sable ou gravier", p.Button_10.Text)
            p.Button_10.PerformClick()
            Assert.Equal({"bois", "Parquet chêne", "1,4", "0,18",
                          "Membrane d'étanchéïté", "Mousse en polyéthylène", "0", "0,050",
                          "polystyrène", "Polystyrène extrudé", "8", "0,033",
                          "dalle", "Dalle béton armé", "20", "2,3",
                          "sable", "Sable ou gravier", "2"},
                         {p.TB_typecomp_1.Text, p.TB_typemat_1.Text, p.TB_ep_1.Text, p.TB_lambda_1.Text,
                          p.TB_typecomp_2.Text, p.TB_typemat_2.Text, p.TB_ep_2.Text, p.TB_lambda_2.Text,
                          p.TB_typecomp_3.Text, p.TB_typemat_3.Text, p.TB_ep_3.Text, p.TB_lambda_3.Text,
                          p.TB_typecomp_4.Text, p.TB_typemat_4.Text, p.TB_ep_4.Text, p.TB_lambda_4.Text,
                          p.TB_typecomp_5.Text, p.TB_typemat_5.Text, p.TB_lambda_5.Text})
        Finally
            ' Clears any library copies written during the test, including those the library page
            ' saves as it closes.
            EffacerCopies()
        End Try
    End Sub
End Class
