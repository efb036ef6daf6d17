''' <summary>
''' Builds a read-only result sheet from the choices made on PageAcceuilLineique. On load it hides
''' the optional labels, picks a small junction image and a main sheet image from the combo box
''' texts, and copies the entered values into labels. It also fills in the psi value, a text from
''' Accueil and today's date. The three display functions only read the other form's controls and
''' only write this form's controls, so their order does not matter, but they must run after the
''' hiding step in Load. The print button captures the form's client area into memoryImage, and the
''' PrintPage handler draws that bitmap onto the page.
''' </summary>
Public Class DepFeuilleCalcLiné
    ''' <summary>
    ''' Chooses PB_min's image from CB_choix, CB_isomur and CB_isoPB, and for the low floor also
    ''' from CB_PB. Every If is separate rather than ElseIf, so all tests run, but their conditions
    ''' exclude each other and at most one assigns. If no combination matches, for example on an
    ''' empty or unexpected text, PB_min keeps the image it had. The function has no declared type,
    ''' returns Nothing, and callers ignore the result.
    ''' </summary>
    Public Function affichermin()
        ' The resource digits follow wall insulation then floor insulation: non isolé=1,
        ' intérieure=2, extérieure=3, and non isolé=1, sous face=2, par dessus=3. For example,
        ' intérieure with sous face on a dallage gives PB_22_dallage_Fdc. VB's And does not
        ' short-circuit, so every comparison is evaluated.
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_11_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_11_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_12_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_12_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_13_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_13_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_21_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_21_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_22_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_22_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_23_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_23_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_31_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_31_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_32_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_32_Fdc
            End If
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            If PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_min.Image = My.Resources.PB_33_dallage_Fdc
            Else
                PB_min.Image = My.Resources.PB_33_Fdc
            End If
        End If
        ' For the intermediate floor only the wall insulation matters, and CB_isoPB is not read
        ' here.
        If PageAcceuilLineique.CB_choix.Text = "plancher intermédiaire / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" Then
            PB_min.Image = My.Resources.PI_1_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher intermédiaire / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" Then
            PB_min.Image = My.Resources.PI_2_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher intermédiaire / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" Then
            PB_min.Image = My.Resources.PI_3_Fdc
        End If

        ' The high floor uses the same two-digit scheme as the low floor but has no dallage
        ' variant, so CB_PB is not read.
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            PB_min.Image = My.Resources.PH_11_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            PB_min.Image = My.Resources.PH_12_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "non isolé" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            PB_min.Image = My.Resources.PH_13_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            PB_min.Image = My.Resources.PH_21_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            PB_min.Image = My.Resources.PH_22_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "intérieure" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            PB_min.Image = My.Resources.PH_23_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "non isolé" Then
            PB_min.Image = My.Resources.PH_31_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "sous face" Then
            PB_min.Image = My.Resources.PH_32_Fdc
        End If
        If PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" And PageAcceuilLineique.CB_isomur.Text = "extérieure" And PageAcceuilLineique.CB_isoPB.Text = "par dessus" Then
            PB_min.Image = My.Resources.PH_33_Fdc
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Chooses PB_Feuille's image from CB_choix, CB_mur and CB_PB through nested If/ElseIf chains,
    ''' so at most one assignment runs. If CB_choix matches none of the three junction texts, the
    ''' image is left unchanged.
    ''' </summary>
    Public Function affFeuille()
        If PageAcceuilLineique.CB_choix.Text = "plancher bas / mur" Then
            If PageAcceuilLineique.CB_mur.Text = "brique" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Br_OL_PB
                ElseIf PageAcceuilLineique.CB_PB.Text = "dallage" Then
                    PB_Feuille.Image = My.Resources.Br_dallage_PB
                Else
                    PB_Feuille.Image = My.Resources.Br_BP_PB
                End If
            ElseIf PageAcceuilLineique.CB_mur.Text = "béton de granulats" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Bg_OL_PB
                ElseIf PageAcceuilLineique.CB_PB.Text = "dallage" Then
                    PB_Feuille.Image = My.Resources.Bg_dallage_PB
                Else
                    PB_Feuille.Image = My.Resources.Bg_BP_PB
                End If
            ElseIf PageAcceuilLineique.CB_PB.Text = "dallage" Then
                PB_Feuille.Image = My.Resources.BB_BPLO__dallage_PB
            Else
                PB_Feuille.Image = My.Resources.BB_BPLO__BP_PB
            End If
        ElseIf PageAcceuilLineique.CB_choix.Text = "plancher intermédiaire / mur" Then
            If PageAcceuilLineique.CB_mur.Text = "brique" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Br_OL_PI
                Else
                    PB_Feuille.Image = My.Resources.Br_BP_PI
                End If
            ElseIf PageAcceuilLineique.CB_mur.Text = "béton de granulats" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Bg_OL_PI
                Else
                    PB_Feuille.Image = My.Resources.Bg_BP_PI
                End If
            ElseIf PageAcceuilLineique.CB_mur.Text = "béton banché" Then
                PB_Feuille.Image = My.Resources.BB_BP_PI
            Else
                PB_Feuille.Image = My.Resources.BPLO_BP_PI
            End If
        ElseIf PageAcceuilLineique.CB_choix.Text = "plancher haut / mur" Then
            If PageAcceuilLineique.CB_mur.Text = "brique" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Br_OL_PH
                Else
                    PB_Feuille.Image = My.Resources.Br_BP_PH
                End If
            ElseIf PageAcceuilLineique.CB_mur.Text = "béton de granulats" Then
                If PageAcceuilLineique.CB_PB.Text = "béton à ossature lourde" Then
                    PB_Feuille.Image = My.Resources.Bg_BP_PH
                Else
                    PB_Feuille.Image = My.Resources.Bg_BP_PH
                End If
            Else
                ' Any wall other than brique or béton de granulats gets this image whatever CB_PB
                ' holds.
                PB_Feuille.Image = My.Resources.BB_BPLO__BP_PH
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies each input into its label only when the source control is visible on the input page.
    ''' Labels whose source is hidden keep whatever text they already had. The exceptions are Ris
    ''' and d, which are blanked and have their caption labels hidden.
    ''' </summary>
    Public Function affValeurs()
        'si le jonction existe on affichage alors le type de jonction
        If PageAcceuilLineique.CB_choix.Visible Then
            LBL_type.Text = PageAcceuilLineique.CB_choix.Text
        End If
        'si le jonction existe on affichage alors le type de mur
        If PageAcceuilLineique.CB_mur.Visible Then
            LBL_mur.Text = PageAcceuilLineique.CB_mur.Text
        End If
        'si le jonction existe on affichage alors le type de plancher bas
        If PageAcceuilLineique.CB_PB.Visible Then
            LBL_PB.Text = PageAcceuilLineique.CB_PB.Text
        End If
        'si le jonction existe on affichage alors l'épaisseur du mur
        If PageAcceuilLineique.TB_emur.Visible Then
            LBL_epmur.Text = PageAcceuilLineique.TB_emur.Text
        End If
        'si le jonction existe on affichage alors épaisseur du plancher bas
        If PageAcceuilLineique.TB_ePB.Visible Then
            LBL_epPB.Text = PageAcceuilLineique.TB_ePB.Text
        End If
        'si le jonction existe on affichage alors les parois sont creuses ou pleines
        If PageAcceuilLineique.RB_creux.Visible Then
            LBL_creux.Visible = True
            If PageAcceuilLineique.RB_creux.Checked Then
                LBL_creux.Text = "Les parois sont creuses."
            ElseIf PageAcceuilLineique.RB_plein.Checked Then
                LBL_creux.Text = "Les parois sont pleines."
            End If
        End If
        'si la resistance de l'isolation est visible alors nous affichons la resistance et son unité on rend visible les deux pour afficher le resultat
        If PageAcceuilLineique.TB_Ris.Visible Then
            LBL_Ris.Text = PageAcceuilLineique.TB_Ris.Text
            Label8.Visible = True
            Label11.Visible = True
        Else
            ' Blanking the value together with hiding Label8 and Label11 keeps an empty value from
            ' appearing next to a visible caption and unit.
            LBL_Ris.Text = ""
            Label8.Visible = False
            Label11.Visible = False
        End If
        'si d est visible alors on lui affecte une valeur et on rend visible le label associé et son unité d'affichage
        If PageAcceuilLineique.TB_d.Visible Then
            LBL_d.Text = PageAcceuilLineique.TB_d.Text
            Label9.Visible = True
            Label10.Visible = True
        Else
            LBL_d.Text = ""
            Label9.Visible = False
            Label10.Visible = False
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The labels are hidden before the display functions run, because affValeurs can only switch
    ''' them back on and otherwise leaves them as they are.
    ''' </summary>
    Private Sub Dép_Liné_Feuille_Calcul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LBL_creux.Visible = False 'on initialise l'affichage de certains composants pour leur donner une valeur par la suite
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False

        affichermin()   'on appel les fonctions afin de rendre visible les composants que nous allons utiliser
        affFeuille()
        affValeurs()
        ' The psi text is copied unconditionally, with no visibility check, unlike the values in
        ' affValeurs.
        LBL_psi.Text = PageAcceuilLineique.TB_psi.Text
        Label16.Text = Accueil.TextBox1.Text ' cette étape permet de recuperer les infos rentré par l'utilisateur dans les text box de la page d'acceuil et de les mettre dans les label de la feuille 
        ' Today carries a midnight time, which VB's date-to-string conversion drops, so only the
        ' date shows, in the current culture's short format.
        Label15.Text = "Le " & DateTime.Today
    End Sub
    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Holds the most recent capture for PrintPage. It is Nothing until CaptureScreen first runs,
    ''' and each capture disposes and replaces it.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Clicking this picture closes the sheet.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Close()
    End Sub

    Private Sub PB_Feuille_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Feuille.Click

    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click

    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Win32 block transfer of pixels from one device context to another. Its return value is
    ''' ignored by the caller.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, _
    ByVal nYDest As Integer, _
    ByVal nWidth As Integer, _
    ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, _
    ByVal nXSrc As Integer, _
    ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Long

    '
    'Capture de l'écran: appel de BitBlt
    '
    Private Sub CaptureScreen()

        ' CreateGraphics draws on the form's client area, so BitBlt reads the pixels currently on
        ' screen there, including anything that overlaps the form.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        ' The bitmap takes the form's outer size, while BitBlt copies only the client-rectangle
        ' width and height. Any area beyond that keeps the new bitmap's initial pixels.
        Dim s As Size = Me.Size
        ' Disposing the previous bitmap before replacing it releases its GDI memory, since each
        ' print click captures again.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' Passing myGraphics gives the bitmap the screen's resolution, which DrawImage later uses
        ' to size the image on the page.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' While an HDC is held, the Graphics object must not be used for drawing. Both handles are
        ' released before the objects are disposed.
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' SourceCopy copies the source pixels unchanged into the bitmap, starting at the top-left
        ' corner of both surfaces.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The page-range option is offered, but PrintPage never sets HasMorePages, so only one
        ' page is ever produced.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1

        ' Capturing first means the open dialog, which covers the form, cannot appear in the
        ' image.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        ' The capture ran before the print dialog opened, even when the user cancels it.
        ' Print below needs memoryImage to be filled before PrintPage runs.
        ' Orientation is set before Print so the page is laid out in landscape.
        PrintDocument1.DefaultPageSettings.Landscape = True
        ' Only OK prints. On cancel the capture stays in memoryImage until the next capture
        ' replaces it.
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Draws the captured form at the page graphics origin at its stored resolution, with no
    ''' scaling to the page size. HasMorePages stays False, so printing ends after this page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

End Class
