''' <summary>
''' Checks the application shell: the first-run licence flow and the info file written by the home
''' form, the quit confirmation, printing and the external link from the about box, and paging in
''' the FAQ. The licence test deletes the info file and recreates the home form to act out a fresh
''' start. The link test prepends a folder to PATH and restores PATH in a Finally block.
''' </summary>
Public Class ShellTests

    <Fact>
    Public Sub Licence_acceptee_une_fois_puis_menu()
        Demarrer()
        ' Deleting the file and showing a new home form acts out a first start, and the form
        ' writes the file again with acceptance 0.
        File.Delete(InfoTxt)
        F.Accueil = Nothing
        F.Accueil.Show()
        Assert.Contains("acceptation contrat licence = 0", File.ReadAllText(InfoTxt))
        F.Accueil.TextBox1.Text = "Bureau Nord"
        Clic(F.Accueil.PictureBox2)
        Assert.True(F.Contrat_de_licence.Visible)
        ' Button1 declines, so the contract closes and no menu opens. Button2 accepts, opens Form1
        ' and rewrites the file to exactly the name line and acceptance 1.
        F.Contrat_de_licence.Button1.PerformClick()
        Assert.False(F.Contrat_de_licence.Visible)
        Clic(F.Accueil.PictureBox2)
        F.Contrat_de_licence.Button2.PerformClick()
        Assert.True(F.Form1.Visible)
        Assert.Equal({"nom societe =Bureau Nord", "acceptation contrat licence = 1"}, File.ReadAllLines(InfoTxt))
        ' Une seconde entrée dans la même session garde l'acceptation.
        F.Form1.Close()
        Clic(F.Accueil.PictureBox2)
        Assert.Contains("acceptation contrat licence = 1", File.ReadAllText(InfoTxt))
        Assert.True(F.Form1.Visible)
        Assert.False(F.Contrat_de_licence.Visible)
        ' Démarrage suivant : le nom revient, Entrer mène au menu.
        F.Form1.Close()
        F.Accueil = Nothing
        F.Accueil.Show()
        ' A new home form restores the saved name, and with acceptance 1 PictureBox2 goes straight
        ' to the menu.
        Assert.Equal("Bureau Nord", F.Accueil.TextBox1.Text)
        Clic(F.Accueil.PictureBox2)
        Assert.True(F.Form1.Visible)
    End Sub

    <Fact>
    Public Sub Quitter_non_revient_oui_ferme()
        Demarrer()
        Clic(F.Accueil.PictureBox9)
        ' Button2 answers no and returns home; Button1 answers yes and closes every open form.
        ' DoEvents then lets pending messages run.
        F.Quitter_oui_non.Button2.PerformClick()
        Assert.False(F.Quitter_oui_non.Visible)
        Assert.True(F.Accueil.Visible)
        Clic(F.Accueil.PictureBox9)
        F.Quitter_oui_non.Button1.PerformClick()
        Assert.Empty(Application.OpenForms)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub A_propos_imprime_et_ouvre_les_liens()
        Demarrer()
        Clic(F.Accueil.PictureBox3)
        Dim apropos = F.A_propos_du_logiciel
        Assert.True(apropos.Visible)
        Dim avant = PagesImprimees(-1)
        Clic(apropos.PictureBox5)
        ' Exactly one page must be printed.
        Assert.Equal(avant + 1, PagesImprimees(avant))

        ' Le lien passe par rundll32.exe (stubs/, sur le PATH) jusqu'à xdg-open, ici un enregistreur.
        Dim dossier = Path.Combine(Path.GetTempPath(), "xdg-test")
        Directory.CreateDirectory(dossier)
        Dim trace = Path.Combine(dossier, "url.txt")
        File.Delete(trace)
        ' The script records its first argument in url.txt. chmod makes it executable, and putting
        ' its folder first on PATH makes it the xdg-open that is found.
        File.WriteAllText(Path.Combine(dossier, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & trace & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dossier, "xdg-open")).WaitForExit()
        Dim pathAvant = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dossier & ":" & pathAvant)
        Try
            Clic(apropos.PictureBox3)
            ' The launch is asynchronous, so the file is polled up to 40 × 250 ms = 10 s.
            For i = 1 To 40
                If File.Exists(trace) Then Exit For
                Threading.Thread.Sleep(250)
            Next
            Assert.Equal("http://www.university.example/index_flash.jsp", File.ReadAllText(trace).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", pathAvant)
        End Try
    End Sub

    <Fact>
    Public Sub FAQ_avance_et_recule_entre_les_pages()
        Demarrer()
        F.FAQ.Show()
        F.FAQ.Button2.PerformClick()
        ' Button2 on the first page leaves n at 0, eight Button1 clicks stop at 6, and one Button2
        ' goes back to 5, so n stays within 0 to 6.
        Assert.Equal(0.0F, Champ(F.FAQ, "n"))
        For i = 1 To 8
            F.FAQ.Button1.PerformClick()
        Next
        Assert.Equal(6.0F, Champ(F.FAQ, "n"))
        F.FAQ.Button2.PerformClick()
        Assert.Equal(5.0F, Champ(F.FAQ, "n"))
        Assert.NotNull(F.FAQ.PictureBox1.Image)
    End Sub
End Class
