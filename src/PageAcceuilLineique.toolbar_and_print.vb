Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Me.Close()
        DepAcceuilGenerale.Show()
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        FAQ.Show()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dép_Liné_Feuille_Aide.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' In VB an empty Text equals Nothing, so a blank box adds no row.
        If TB_psi.Text = Nothing Then Exit Sub

        ' Read before Rows.Add, so num comes from the row count without the added row.
        num = dep_global.DataGridView1.RowCount - 1
        ' dn belongs to this form instance, so numbering restarts at 1 in a new instance.
        dn = dn + 1

        ' The new row's cells are then filled at index num, each addressed by column name, so the
        ' grid's column order does not matter.
        dep_global.DataGridView1.Rows.Add()

        dep_global.DataGridView1.Rows(num).Cells("nom").Value = "Linéique " & dn
        dep_global.DataGridView1.Rows(num).Cells("U").Value = psi
        ' The S cell starts red as a prompt, and dep_global clears that color once a numeric S is
        ' entered.
        dep_global.DataGridView1.Rows(num).Cells("S").Style.BackColor = Color.LightCoral
        ' nombre is a factor in dep_global's row loss U × S × nombre × b × (Ti − Te), which is
        ' recomputed on each cell change once all six cells are numeric.
        dep_global.DataGridView1.Rows(num).Cells("nombre").Value = 1
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        dep_global.Show()
    End Sub

    ' <---AFFICHAGE DES SAISIES SELON LA LIAISON--->
    ' Montre les saisies que Button1_Click lit pour la liaison choisie ; l'état de départ est celui du Load.
    Private Sub affichage()
        ' Each flag comes from the combo texts before any visibility is set, except avecris, which
        ' has to wait until CB_isoPB may have been forced.
        Dim interm As Boolean = (CB_choix.Text = "plancher intermédiaire / mur")
        Dim granulats As Boolean = (CB_choix.Text = "plancher bas / mur" And CB_mur.Text = "béton de granulats")
        Dim avecris As Boolean
        ' ris5 marks the one case where verifRis allows Ris up to 5 instead of 3, and it picks the
        ' matching label below.
        Dim ris5 As Boolean = (CB_choix.Text = "plancher haut / mur" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus")
        ' d is shown only for exterior wall insulation away from intermediate floors, and appd
        ' reads TB_d.Visible, so this flag also decides whether d gets checked.
        Dim avecd As Boolean = (Not interm And CB_isomur.Text = "extérieure")
        Dim paroi As Boolean = (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats")
        ' Pas d'abaque : plancher à ossature lourde sous un mur banché ou préfabriqué, dallage hors plancher bas
        Dim impossible As Boolean = (CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd")) Or (CB_PB.Text = "dallage" And CB_choix.Text <> "plancher bas / mur")

        CB_PB.Visible = True
        LB_PB.Visible = True
        CB_mur.Visible = True
        LB_mur.Visible = True
        CB_isomur.Visible = True
        LB_isomur.Visible = True
        ' Le plancher intermédiaire n'a pas d'isolation de plancher
        If interm Then CB_isoPB.Text = "non isolé"
        CB_isoPB.Visible = Not interm
        LB_isoPB.Visible = Not interm
        ' This is read after the forced value above: for an intermediate floor with an uninsulated
        ' wall, both texts are "non isolé", so Ris is hidden, just as verifRis returns True
        ' without reading it.
        avecris = Not (CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé")

        LB_ePB.Visible = True
        TB_ePB.Visible = True
        LB_ePB_text.Visible = True
        LB_ePB_unit.Visible = True
        LB_emur.Visible = True
        TB_emur.Visible = True
        ' granulats picks the label for the 20 to 40 cm wall range, the same case in which
        ' verifepmur raises its maximum from 30 to 40.
        LB_emur_text1.Visible = Not granulats
        LB_emur_text2.Visible = granulats
        LB_emur_unit.Visible = True
        LB_Ris.Visible = avecris
        TB_Ris.Visible = avecris
        LB_Ris_text1.Visible = avecris And Not ris5
        LB_Ris_text2.Visible = avecris And ris5
        LB_ris_unit.Visible = avecris
        LB_d.Visible = avecd
        TB_d.Visible = avecd
        LB_d_text.Visible = avecd
        LB_d_unit.Visible = avecd
        GB_plein.Visible = paroi
        RB_plein.Visible = paroi
        RB_creux.Visible = paroi

        ' With no chart for the combination, the message shows and the button and result box are
        ' hidden, so no value can be produced.
        LB_comb.Visible = impossible
        Button1.Visible = Not impossible
        TB_psi.Visible = Not impossible
        LB_psi_unit.Visible = Not impossible
    End Sub

    ' Un autre choix efface le résultat précédent
    Private Sub CB_choix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_choix.SelectedIndexChanged, CB_PB.SelectedIndexChanged, CB_mur.SelectedIndexChanged, CB_isomur.SelectedIndexChanged, CB_isoPB.SelectedIndexChanged
        ' This handler is shared by all five combos, and visibility is refreshed before the stale
        ' result and Fdc are reset.
        affichage()
        TB_psi.Text = ""
        Fdc = False
    End Sub

    Private Sub CB_choix_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_choix.MouseEnter, CB_PB.MouseEnter, CB_mur.MouseEnter, CB_isomur.MouseEnter, CB_isoPB.MouseEnter, _
            PictureBox11.MouseEnter, PictureBox12.MouseEnter, PictureBox13.MouseEnter, PictureBox14.MouseEnter, PictureBox15.MouseEnter
        ' Hovering a combo or one of these pictures refreshes the visible fields without touching
        ' the result or Fdc.
        affichage()
    End Sub

    ' <---BARRE D'OUTILS--->
    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        ' Each toolbar picture swaps to its highlighted resource on MouseEnter and back on
        ' MouseLeave.
        PictureBox3.Image = My.Resources.Acceuil_clique
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.Acceuil
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Image = My.Resources.Imprimer_clique
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = My.Resources.Imprimer
    End Sub

    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Aide_sur_la_page_clique
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Aide_sur_la_page
    End Sub

    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Image = My.Resources.Remise_à_zéro_clique
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = My.Resources.Remise_à_zéro
    End Sub

    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources.Feuille_de_calcul_clique
    End Sub

    'Méthode de Capture de l'écran
    Private Sub CaptureScreen()
        ' The bitmap takes the whole window size, but only the client area is copied from its
        ' top-left corner, so strips the size of the borders and title bar get no pixels at the
        ' right and bottom.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' The previous capture is released before being replaced, since each print click makes a
        ' new bitmap.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' Each device context taken by GetHdc is released before its Graphics is disposed, and
        ' BitBlt copies pixel for pixel with SourceCopy.
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        'imprimer
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1
        ' The capture is taken before the dialog opens, so the dialog itself is not in the image.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        'ORIENTATION PAYSAGE
        PrintDocument1.DefaultPageSettings.Landscape = True
        'Si OK est cliqué dans la boite
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    'Procédure d'impression lancé lors de PrintDocument1.Print()
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' memoryImage is filled only by CaptureScreen, which PictureBox4_Click calls before Print,
        ' and the image is drawn unscaled at the page's top-left corner.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    ' Remise à zéro : l'état du chargement, sans résultat ni marque rouge
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Form1_Load is reused to restore the starting selections, and the result and Fdc are
        ' cleared after it.
        Form1_Load(sender, e)
        TB_psi.Text = ""
        Fdc = False
        ' These are the boxes, labels and units that verifnum and the range checks color red, and
        ' each one goes back to white.
        For Each c As Control In New Control() {TB_ePB, LB_ePB, LB_ePB_unit, TB_emur, LB_emur, LB_emur_unit, TB_Ris, LB_Ris, LB_ris_unit, TB_d, LB_d, LB_d_unit}
            c.BackColor = Color.White
        Next
    End Sub
End Class
