Imports System.Linq

' Conduites aérauliques : débits de VMC, dimensionnement et pertes de charges, feuilles de calcul.
Public Class AerauliquesTests

    ' Du démarrage (Accueil → Form1 → conduites aérauliques) jusqu'au formulaire des débits.
    Private Function Ouvrir() As Global.PrireNo.Conduites_aérauliques
        ' Each test passes through Demarrer first, then takes the same route through the menus.
        Demarrer()
        Application.DoEvents() ' vide un Application.Exit resté en file, qui fermerait la prochaine boîte modale
        ' The two calculation pages are set to Nothing before navigating, and the value returned
        ' is read from F only after the menu button has been clicked.
        F.Conduites_aérauliques = Nothing
        F.PDC_conduites_aérauliques = Nothing
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Aerauliques.PerformClick()
        Return F.Conduites_aérauliques
    End Function

    ' Débit total et vitesse donnés, ouvre la page de dimensionnement (acier galvanisé).
    Private Function Pdc(ByVal debit As String, ByVal vitesse As String) As Global.PrireNo.PDC_conduites_aérauliques
        ' The total flow box and the speed box of the flow form are what the sizing page takes
        ' over when it opens, as Job1 checks.
        Dim c = Ouvrir()
        c.TextBox9.Text = debit
        c.TextBox8.Text = vitesse
        Clic(c.PictureBox3)
        ' Every test built on this helper computes with galvanised steel unless it changes the
        ' material, as Job3 does with stainless steel.
        F.PDC_conduites_aérauliques.ComboBox2.SelectedItem = "Acier Galvanisé"
        Return F.PDC_conduites_aérauliques
    End Function

    ' Fait l'action en répondant OK à la boîte modale qu'elle ouvre ; rend le type de la boîte.
    Private Function AvecOK(ByVal action As Action) As String
        Dim boite As String = Nothing
        ' The timer polls every 200 ms, and its ticks still run while the modal box blocks
        ' action(), which is how the box gets answered.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(fo) fo.Modal)
                               If m IsNot Nothing Then
                                   ' The timer is stopped before the click, so only the first
                                   ' modal box seen is handled and no later box is answered by
                                   ' this call.
                                   t.Stop()
                                   boite = m.GetType().Name
                                   ' The box must have an AcceptButton. The returned type name
                                   ' lets a caller check which kind of box appeared.
                                   m.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
        action()
        ' The timer is stopped again in case no modal box appeared, in which case Nothing is
        ' returned.
        t.Stop()
        Return boite
    End Function

    <Fact>
    Public Sub Job1_pieces_donnent_debits_et_total_puis_page_PDC()
        Dim c = Ouvrir()
        Assert.True(c.Visible)
        ' Choosing 3 fills the four room flows, and the total is their sum: 105 + 30 + 15 + 15 =
        ' 165.
        c.ComboBox1.SelectedItem = "3"
        Assert.Equal({"105", "30", "15", "15", "165"}, {c.TextBox1.Text, c.TextBox2.Text, c.TextBox3.Text, c.TextBox4.Text, c.TextBox9.Text})
        c.TextBox8.Text = "4"
        Clic(c.PictureBox3)
        Dim p = F.PDC_conduites_aérauliques
        Assert.True(p.Visible)
        ' The sizing page takes the speed and the total flow from the flow form when it opens.
        Assert.Equal({"4", "165"}, {p.TextBox1.Text, p.TextBox5.Text})
    End Sub

    <Fact>
    Public Sub Job2_un_clic_cylindrique_puis_rectangulaire_et_debit_non_numerique()
        Dim p = Pdc("500", "5")
        ' A length of 5000 on the sizing page is the 5 m used in the linear losses of the comment
        ' below.
        p.TextBox9.Text = "5000"
        ' These three counts give the ζ sum traced in the comment below.
        p.ComboBox8.Text = "2"
        p.ComboBox17.Text = "1"
        p.ComboBox1.Text = "1"
        Clic(p.PictureBox5)
        ' D = √(4·500/3600/(π·5)) = 188 mm → DN 200 ; 3e6·500^1,9/200^5 × 5 m = 6,29 Pa ;
        ' ζ = (1 − (100/200)²)² + 2 × 0,29 = 0,56 + 0,58 = 1,14 ; 1,14 × 0,6 × 5² = 17,1 Pa.
        Assert.Equal({"188", "200", "6,29", "1,14", "17,1"}, {p.TextBox13.Text, p.TextBox11.Text, p.TextBox6.Text, p.TextBox25.Text, p.TextBox7.Text})

        ' 1000 m³/h à 5 m/s : 55556 mm² → 600 × 100, Dth = 244,9 mm, 3e6·1000^1,9/Dth^5 × 5 m = 8,53 Pa.
        F.Conduites_aérauliques.TextBox9.Text = "1000"
        ' Only the flow form's total was changed, and the sizing page reads it again when the
        ' calculate picture is clicked.
        p.RadioButton2.Checked = True
        Clic(p.PictureBox5)
        ' The singular loss stays at 17,1 because ζ and the 5 m/s speed are not changed by the
        ' switch to a rectangular duct.
        Assert.Equal({"600", "100", "300", "200", "8,53", "17,1"}, {p.TextBox10.Text, p.TextBox12.Text, p.TextBox2.Text, p.TextBox3.Text, p.TextBox6.Text, p.TextBox7.Text})

        F.Conduites_aérauliques.TextBox9.Text = "cinq cents"
        ' The click handler's failure on the non-numeric flow reaches the test wrapped in a
        ' TargetInvocationException whose inner exception is an InvalidCastException.
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Clic(p.PictureBox5))
        Assert.IsType(Of InvalidCastException)(ex.InnerException)
        ' The failure comes before any result is written, so the linear loss from the previous
        ' calculation is still shown.
        Assert.Equal("8,53", p.TextBox6.Text)
    End Sub

    <Fact>
    Public Sub Job3_feuilles_aide_FAQ_impression_et_remise_a_zero()
        Dim c = Ouvrir()
        ' With five rooms or more the total is 210, the sum 135 + 30 + 15 + 30 shown on the VMC
        ' sheet.
        c.ComboBox1.SelectedItem = "5 ou plus"
        c.TextBox8.Text = "3"
        Clic(c.PictureBox17)
        Dim vmc = F.Feuille_de_clacul___Conduites_aérauliques
        Assert.Equal({"210", "135", "30", "15", "30"}, {vmc.Label3.Text, vmc.Label4.Text, vmc.Label5.Text, vmc.Label6.Text, vmc.Label7.Text})
        ' Of these pictures, only the last one is shown for this choice.
        Assert.Equal({False, False, False, False, True}, {vmc.PictureBox2.Visible, vmc.PictureBox3.Visible, vmc.PictureBox7.Visible, vmc.PictureBox4.Visible, vmc.PictureBox8.Visible})
        ' This is the printed page count before the four prints of this test, each confirmed
        ' through AvecOK.
        Dim avant = PagesImprimees(-1)
        AvecOK(Sub() Clic(vmc.PictureBox5))
        Clic(vmc.PictureBox6)

        Clic(c.PictureBox3)
        Dim p = F.PDC_conduites_aérauliques
        p.ComboBox2.SelectedItem = "Inox"
        ' The choices are one 60° bend with r/D 0.5, which the sheet lists with ζ = 0,95.
        p.ComboBox6.Text = "1"
        p.ComboBox15.Text = "0.5"
        Clic(p.PictureBox5)
        AvecOK(Sub() Clic(p.PictureBox21))
        Clic(p.PictureBox17)
        Dim fe = F.Feuille_de_calcul___PDC_Conduites_hydrauliques
        Assert.True(fe.Visible)
        ' 210 m³/h at 3 m/s gives √(4·210/3600/(π·3)) = 0,157 m, so Dth is 157 and DN is 160. The
        ' 500 mm length (0,5 m) gives 3e6·210^1,9/160^5 × 0,5 = 0,37 Pa, and 0,95 × 0,6 × 3² =
        ' 5,13 Pa. The ζ sum is shown as ,95, without a leading zero.
        Assert.Equal({"Débit = 210 m³/h", "Vitesse de l'air imposée = 3 m/s", "Conduite cylindrique : Inox", "Dth = 157 mm, DN = 160 mm",
                      "Longueur de la canalisation = 500 mm", "Pertes de charges linéaires = 0,37 Pa", "Somme des coefficients ζ = ,95",
                      "Pertes de charges singulières = 5,13 Pa", "Société Test", "Le " & DateTime.Today},
                     {fe.LBL_debit.Text, fe.LBL_vitesse.Text, fe.LBL_conduite.Text, fe.LBL_dimensions.Text, fe.LBL_longueur.Text,
                      fe.LBL_lineaire.Text, fe.LBL_zeta.Text, fe.LBL_singuliere.Text, fe.LBL_societe.Text, fe.LBL_date.Text})
        Assert.Contains("Coude 60° (r/D = 0.5) : 1, ζ = 0,95", fe.LBL_singularites.Text)
        AvecOK(Sub() Clic(fe.PictureBox5))
        Clic(fe.PictureBox6)

        Clic(p.PictureBox19)
        Dim aide = F.Méthode_de_calcul___PDC_Conduites_hydrauliques
        Assert.True(aide.Visible)
        AvecOK(Sub() Clic(aide.PictureBox5))
        Clic(aide.PictureBox6)
        ' Four prints were accepted (the VMC sheet, the sizing page, its sheet and the method
        ' page), so the count must have risen by at least four.
        Assert.True(PagesImprimees(avant + 3) >= avant + 4)
        Clic(p.PictureBox9)
        Assert.True(F.FAQ.Visible)

        Clic(p.PictureBox20)
        ' The reset picture puts the singularity choices and every result back to 0.
        Assert.Equal({"0", "0", "0", "0", "0", "0"}, {p.ComboBox6.Text, p.ComboBox15.Text, p.TextBox22.Text, p.TextBox25.Text, p.TextBox6.Text, p.TextBox7.Text})
    End Sub

    <Fact>
    Public Sub Bandes_de_dimensionnement_du_clic_meme_et_petits_debits()
        ' 2000 m³/h à 5 m/s : 111111 mm² → DN 400, perte sur ce DN (3e6·2000^1,9/400^5 × 5 m).
        Dim p = Pdc("2000", "5")
        p.TextBox9.Text = "5000"
        Clic(p.PictureBox5)
        ' 3e6·2000^1,9/400^5 × 5 = 2,74 Pa, which is the loss on the chosen DN and not on the
        ' exact diameter.
        Assert.Equal({"400", "2,74"}, {p.TextBox11.Text, p.TextBox6.Text})
        ' 5040 m³/h : 280000 mm², la bande bornée par la section d'un 630.
        F.Conduites_aérauliques.TextBox9.Text = "5040"
        Clic(p.PictureBox5)
        Assert.Equal("630", p.TextBox11.Text)
        ' 630 m³/h en rectangulaire : 35000 mm² → 400 × 100 ou a' × b' = 200 × 200, tous montrés.
        F.Conduites_aérauliques.TextBox9.Text = "630"
        p.RadioButton2.Checked = True
        Clic(p.PictureBox5)
        Assert.Equal({"400", "100", "200", "200"}, {p.TextBox10.Text, p.TextBox12.Text, p.TextBox2.Text, p.TextBox3.Text})
        Assert.True(p.TextBox2.Visible AndAlso p.TextBox3.Visible AndAlso p.Label13.Visible AndAlso p.Label14.Visible)
        ' 200 m³/h : 11111 mm², une seule paire (200 × 100) ; a' × b' n'est plus montré.
        F.Conduites_aérauliques.TextBox9.Text = "200"
        Clic(p.PictureBox5)
        ' Below the band that allows a second pair, the a' × b' boxes, their labels and the
        ' picture are all hidden.
        Assert.False(p.TextBox2.Visible OrElse p.TextBox3.Visible OrElse p.Label13.Visible OrElse p.Label14.Visible OrElse p.PictureBox2.Visible)
        ' 30 m³/h à 2 m/s : la perte de la gaine rectangulaire, sous 0,005 Pa, ne fait plus d'erreur.
        F.Conduites_aérauliques.TextBox9.Text = "30"
        F.Conduites_aérauliques.TextBox8.Text = "2"
        ' This switches back to a round duct with a length of 500, i.e. 0,5 m. 30 m³/h at 2 m/s
        ' needs 73 mm, so DN 80, and 3e6·30^1,9/80^5 × 0,5 = 0,29 Pa.
        p.RadioButton1.Checked = True
        p.TextBox9.Text = "500"
        Clic(p.PictureBox5)
        Assert.Equal({"80", "0,29"}, {p.TextBox11.Text, p.TextBox6.Text})
    End Sub

    <Fact>
    Public Sub Feuille_refusee_avant_calcul_et_apres_remise_a_zero()
        Dim p = Pdc("500", "5")
        ' Asking for the sheet before any calculation opens a message box instead, and no sheet
        ' form is left open.
        Assert.Equal("MessageBoxForm", AvecOK(Sub() Clic(p.PictureBox17)))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(fo) TypeOf fo Is Global.PrireNo.Feuille_de_calcul___PDC_Conduites_hydrauliques)
        Clic(p.PictureBox5)
        ' After a calculation, the reset makes the sheet refused again, just as before any
        ' calculation.
        Clic(p.PictureBox20)
        Assert.Equal("MessageBoxForm", AvecOK(Sub() Clic(p.PictureBox17)))
    End Sub
End Class
