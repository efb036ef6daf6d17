Imports System.Reflection

''' <summary>
''' Drives the sanitary water supply sizing form from start to finish. Each test opens it from the
''' home screen, fills in fixture counts through Calculer and clicks the compute picture. It then
''' checks the boxes that receive fixture counts, flows, the coefficient or simultaneity factor, the
''' diameter and the chosen tube. Message wraps any step that raises a modal message box, so the
''' test can read the box's text and answer it. Within a test the same form is reused, so
''' PictureBox7 clears earlier counts before a new case.
''' </summary>
Public Class SanitaireTests

    ' Accueil → Form1 → bouton « eau sanitaire ».
    Private Function Ouvrir() As Global.PrireNo.Installations_alimentation_d_eau_sanitaire
        Demarrer()
        Clic(F.Accueil.PictureBox2)
        F.Form1.BT_Sanitaire.PerformClick()
        ' Fails early if the menu button did not bring the form up, so later failures point at the
        ' calculation rather than at navigation.
        Assert.True(F.Installations_alimentation_d_eau_sanitaire.Visible)
        Return F.Installations_alimentation_d_eau_sanitaire
    End Function

    ' Lance l'action ; la boîte de message qu'elle ouvre est lue puis fermée avec la réponse donnée.
    Private Function Message(ByVal action As Action, Optional ByVal reponse As DialogResult = DialogResult.OK) As String
        ' Stays Nothing when the action opens no message box, which makes the caller's assertion
        ' fail instead of hanging.
        Dim texte As String = Nothing
        ' A WinForms timer ticks on the UI thread, so it keeps firing inside the modal loop of the
        ' message box that blocks action(), and every 200 ms it looks for that box.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fo As Form In Application.OpenForms
                                   ' The box is found by its runtime type name, and its text is
                                   ' read by reflection from the non-public instance field
                                   ' msgbox_text.
                                   If fo.GetType().Name = "MessageBoxForm" Then
                                       texte = fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)
                                       ' Setting DialogResult closes the modal box and becomes its
                                       ' return value, so reponse decides which branch the code
                                       ' under test takes, such as Yes or No for the method
                                       ' question.
                                       fo.DialogResult = reponse
                                       ' Stopping here keeps a later tick from closing some other
                                       ' box.
                                       t.Stop()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        ' Stops the timer when no box appeared, so it cannot fire during a later step.
        t.Stop()
        Return texte
    End Function

    ''' <summary>
    ''' nombres holds name/value pairs: each even slot is a control name looked up in eau.Controls,
    ''' and the next slot is its text. An odd count throws on the missing value. Controls that are
    ''' not named keep their previous text.
    ''' </summary>
    Private Sub Calculer(ByVal eau As Global.PrireNo.Installations_alimentation_d_eau_sanitaire, ByVal materiau As String, ParamArray ByVal nombres() As Object)
        eau.ComboBox17.Text = materiau
        For i = 0 To nombres.Length - 1 Step 2
            eau.Controls(nombres(i)).Text = nombres(i + 1)
        Next
        Clic(eau.PictureBox1)
    End Sub

    <Fact>
    Public Sub Calcul_cuivre_acier_galvanise_et_moins_de_deux_appareils()
        Dim eau = Ouvrir()
        Assert.Equal({"Tube acier galvanisé", "Tube PER", "Tube cuivre"}, eau.ComboBox17.Items.Cast(Of String)())
        ' Évier, lavabo, douche : coefficient 6 ≤ 15 et 3 appareils, méthode individuelle 8,79 × 6^0,31.
        Calculer(eau, "Tube cuivre", "ComboBox6", 1, "ComboBox7", 1, "ComboBox13", 1)
        ' Coefficient 2,5 + 1,5 + 2 = 6, and 6^0,31 ≈ 1,743, so 8,79 × 1,743 ≈ 15,32 mm. The flow
        ' 0,6 is three fixtures at 0,2 l/s.
        Assert.Equal({"3", "0,6", "6", "0,34", "15,32", "Tube cuivre Ø 18, ép 1 mm (18×1 mm)"},
                     {eau.TextBox35.Text, eau.TextBox38.Text, eau.TextBox40.Text, eau.TextBox39.Text, eau.TextBox36.Text, eau.TextBox37.Text})
        ' 2 baignoires, 2 éviers, 3 douches, 2 WC à robinet de chasse : y = 0,8/√6, débit probable
        ' 1,66 y + 1,5 = 2,04 l/s, d = √(4 Q / π v) à 2 m/s.
        Clic(eau.PictureBox7)
        ' Here 7 counts the ordinary fixtures, 2 × 0,33 + 2 × 0,2 + 3 × 0,2 = 1,66 l/s, and 9 adds
        ' the two flush-valve WCs, whose 2 × 1,5 gives the 4,66 total.
        Calculer(eau, "Tube acier galvanisé", "ComboBox14", 2, "ComboBox6", 2, "ComboBox13", 3, "ComboBox16", 2)
        ' y = 0,8/√6 ≈ 0,327 goes with 7 ordinary fixtures, and 1,66 × 0,327 ≈ 0,54. Adding 1,5
        ' for one flush valve gives 2,04 l/s, then √(4 × 0,00204 / (π × 2)) ≈ 0,03606 m, hence
        ' 36,06 mm and DN 32.
        Assert.Equal({"7", "9", "1,66", "4,66", "0,33", "0,54", "1,5", "2,04", "36,06", "Tube acier galva DN 32 (1 1/4') - 42.4×2.9 mm"},
                     {eau.TextBox35.Text, eau.TextBox44.Text, eau.TextBox38.Text, eau.TextBox43.Text, eau.TextBox40.Text, eau.TextBox39.Text, eau.TextBox18.Text, eau.TextBox45.Text, eau.TextBox36.Text, eau.TextBox37.Text})
        ' Un seul appareil : le message du code, rien n'est recalculé.
        Clic(eau.PictureBox7)
        eau.ComboBox17.Text = "Tube PER"
        eau.ComboBox1.Text = "1"
        ' The answer defaults to OK. TextBox36 stays empty after the reset, which shows that no
        ' new result was written.
        Assert.Equal("Les hypothèses de simultanéité ne sont valables qu'à partir de 2 appareils.", Message(Sub() Clic(eau.PictureBox1)))
        Assert.Equal("", eau.TextBox36.Text)
    End Sub

    <Fact>
    Public Sub Vitesse_remise_a_zero_impression_et_feuille_individuelle()
        Dim eau = Ouvrir()
        ' Velocity starts at 2, and moving TrackBar1 to 4 changes TextBox34 to 1 without a compute
        ' click.
        Assert.Equal("2", eau.TextBox34.Text)
        eau.TrackBar1.Value = 4
        Assert.Equal("1", eau.TextBox34.Text)
        Calculer(eau, "Tube acier galvanisé", "ComboBox14", 2, "ComboBox6", 2, "ComboBox13", 3, "ComboBox16", 2)
        ' Same 2,04 l/s at 1 m/s instead of 2: the diameter grows by √2, 36,06 × 1,414 ≈ 50,99 mm,
        ' which moves the choice up to DN 50.
        Assert.Equal("50,99", eau.TextBox36.Text)
        Assert.Equal("Tube acier galva DN 50 (2') - 60.3×3.2 mm", eau.TextBox37.Text)
        ' Méthode collective : pas de feuille individuelle.
        Clic(eau.PictureBox12)
        ' With the collective method used for these fixtures, PictureBox12 opens no individual
        ' sheet.
        Assert.False(Application.OpenForms.OfType(Of Global.PrireNo.Feuille_de_calcul___Simultanéité_individuelle)().Any())

        ' The printed page count is read before PictureBox6 and must grow after it; PictureBox8
        ' then opens the method explanation form.
        Dim avant = PagesImprimees(-1)
        Clic(eau.PictureBox6)
        Assert.True(PagesImprimees(avant) > avant)
        Clic(eau.PictureBox8)
        Assert.True(F.Méthode_de_calcul___Conduites_hydrauliques.Visible)

        Clic(eau.PictureBox7)
        ' Reset puts the counts back to 0, returns the material combo to its prompt text and
        ' empties the result boxes.
        Assert.Equal({"0", "0", "Séléctionner un matériau pour l'alimentation", "", "", "", ""},
                     {eau.ComboBox14.Text, eau.ComboBox16.Text, eau.ComboBox17.Text, eau.TextBox35.Text, eau.TextBox36.Text, eau.TextBox37.Text, eau.TextBox45.Text})

        Calculer(eau, "Tube cuivre", "ComboBox6", 1, "ComboBox7", 1, "ComboBox13", 1)
        Clic(eau.PictureBox12)
        Dim s = F.Feuille_de_calcul___Simultanéité_individuelle
        Assert.True(s.Visible)
        ' The sheet copies the coefficient and the diameter, with mm appended, and Label16 mirrors
        ' the home screen's TextBox2.
        Assert.Equal({"6", "15,32mm", "Société Test", F.Accueil.TextBox2.Text, "Le " & Date.Today},
                     {s.Label17.Text, s.Label8.Text, s.Label20.Text, s.Label16.Text, s.Label84.Text})
        ' Lignes du tableau des coefficients : évier 2,5, lavabo 1,5, douche 2.
        Assert.Equal({False, False, True, True, True, False},
                     {s.PictureBox2.Visible, s.PictureBox3.Visible, s.PictureBox7.Visible, s.PictureBox8.Visible, s.PictureBox9.Visible, s.PictureBox10.Visible})
        Clic(s.PictureBox6)
        ' PictureBox5 hides the sanitary form.
        Clic(eau.PictureBox5)
        Assert.False(eau.Visible)
    End Sub

    <Fact>
    Public Sub Choix_de_la_methode_et_autre_appareil()
        Dim eau = Ouvrir()
        ' 6 lavabos : coefficient 9 < 15 pour plus de 5 appareils, la question ; [Non] = individuelle.
        Assert.StartsWith("Votre coéfficient est inferieur à 15", Message(Sub() Calculer(eau, "Tube PER", "ComboBox7", 6), DialogResult.No))
        Assert.Equal({"9", "17,37", "Tube PER DN 25 - 25×2 mm"}, {eau.TextBox40.Text, eau.TextBox36.Text, eau.TextBox37.Text})
        Clic(eau.PictureBox12)
        Assert.True(F.Feuille_de_calcul___Simultanéité_individuelle.Visible)
        F.Feuille_de_calcul___Simultanéité_individuelle.Close()
        ' [Oui] = collective, y = 0,8/√5 et d pour 6 × 0,20 × y à 2 m/s.
        Message(Sub() Clic(eau.PictureBox1), DialogResult.Yes)
        Assert.Equal({"0,36", "16,53"}, {eau.TextBox40.Text, eau.TextBox36.Text})

        ' « Autre appareil » sans débit : le message, puis la méthode s'arrête sans calcul.
        eau.ComboBox18.Text = "1"
        Assert.Equal("Veuillez indiquer un débit minimal (en l/s) pour la catégorie 'Autre appareil'", Message(Sub() Clic(eau.PictureBox1)))
        ' A value written with a point is accepted; the result below counts it as 0,3 l/s.
        eau.TextBox41.Text = "0.3"
        Assert.Equal("Veuillez indiquer le coefficient de l'appareil pour la catégorie 'Autre appareil'", Message(Sub() Clic(eau.PictureBox1)))
        eau.TextBox42.Text = "1"
        eau.ComboBox7.Text = "2"
        ' ComboBox7 was set to 2 just above, so Calculer only sets the material: three fixtures, 2
        ' × 0,2 + 0,3 = 0,7 l/s and 2 × 1,5 + 1 = 4.
        Calculer(eau, "Tube cuivre")
        Assert.Equal({"3", "0,7", "4"}, {eau.TextBox35.Text, eau.TextBox38.Text, eau.TextBox40.Text})
    End Sub

    <Fact>
    Public Sub Feuille_lignes_de_la_baignoire_selon_la_capacite()
        Dim eau = Ouvrir()
        ' TextBox33 is the bath capacity, which the sheet reads to pick which bath rows of its
        ' table to show.
        eau.TextBox33.Text = "200"
        Calculer(eau, "Tube cuivre", "ComboBox14", 1, "ComboBox1", 1)
        Clic(eau.PictureBox12)
        Dim s = F.Feuille_de_calcul___Simultanéité_individuelle
        Assert.Equal({True, False, True, True}, {s.PictureBox10.Visible, s.PictureBox11.Visible, s.PictureBox12.Visible, s.PictureBox2.Visible})
        s.Close()
        eau.TextBox33.Text = "150"
        ' The sheet is reopened without a new computation and still follows the new capacity, so
        ' it reads TextBox33 when it opens.
        Clic(eau.PictureBox12)
        s = F.Feuille_de_calcul___Simultanéité_individuelle
        Assert.Equal({True, True, False}, {s.PictureBox10.Visible, s.PictureBox11.Visible, s.PictureBox12.Visible})
        s.Close()
        ' Sans baignoire, une capacité laissée vide n'empêche pas la feuille de s'ouvrir.
        eau.TextBox33.Text = ""
        Calculer(eau, "Tube cuivre", "ComboBox14", 0, "ComboBox1", 2)
        Clic(eau.PictureBox12)
        s = F.Feuille_de_calcul___Simultanéité_individuelle
        Assert.Equal({False, False, False}, {s.PictureBox10.Visible, s.PictureBox11.Visible, s.PictureBox12.Visible})
        Assert.Equal("Le " & Date.Today, s.Label84.Text)
    End Sub
End Class
