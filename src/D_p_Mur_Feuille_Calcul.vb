' Feuille de calcul de l'écran mur (DepAcceuilMur), sur le modèle de DepFeuilleCalcLiné : elle lit
' à son ouverture les couches, l'épaisseur totale et le U affichés par l'écran mur.
Public Class Dép_Mur_Feuille_Calcul

    ''' <summary>
    ''' Reads DepAcceuilMur as it stands at the moment of the call. The return value is Nothing, and
    ''' the Load handler ignores it.
    ''' </summary>
    Public Function affValeurs()
        'une ligne par composant choisi sur l'écran mur
        DGV_couches.Rows.Clear()
        ' SelectedIndex 2 adds rows 1 to 3, and no selection (-1) adds none. Boxes are looked up
        ' by name among DepAcceuilMur's direct controls, so a renamed box makes .Text throw.
        For i = 1 To DepAcceuilMur.CB_nombre_comp.SelectedIndex + 1
            DGV_couches.Rows.Add(i, DepAcceuilMur.Controls("TB_typecomp_" & i).Text, DepAcceuilMur.Controls("TB_typemat_" & i).Text,
                                 DepAcceuilMur.Controls("TB_ep_" & i).Text, DepAcceuilMur.Controls("TB_lambda_" & i).Text, DepAcceuilMur.Controls("TB_Rcomp_" & i).Text)
        Next
        'mur sur l'extérieur (Rsi + Rse = 0,17) ou sur local non chauffé (0,26), comme calculU
        If DepAcceuilMur.CBox_LNC.Checked Then
            LBL_paroi.Text = "Mur sur local non chauffé"
            LBL_Rs.Text = "0,26"
            LBL_U.Text = DepAcceuilMur.TB_ResultatU_LNC.Text
        Else
            LBL_paroi.Text = "Mur sur l'extérieur"
            LBL_Rs.Text = "0,17"
            LBL_U.Text = DepAcceuilMur.TB_ResultatU.Text
        End If
        LBL_ep.Text = DepAcceuilMur.TB_ResultatEp.Text
        Return Nothing
    End Function

    Private Sub Dép_Mur_Feuille_Calcul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The values are read once, at Load. Later changes on DepAcceuilMur show only after the
        ' sheet is loaded again.
        affValeurs()
        Label16.Text = Accueil.TextBox1.Text
        Label15.Text = "Le " & DateTime.Today
    End Sub

    ''' <summary>
    ''' Holds the latest capture. CaptureScreen replaces it and PrintPage draws it, so a capture
    ''' must exist before printing.
    ''' </summary>
    Private memoryImage As Bitmap

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Close()
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    '
    'Capture de l'écran: appel de BitBlt
    '
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposing the previous bitmap before replacing it frees its GDI memory on repeated
        ' prints.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts are released before their Graphics objects are disposed.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1

        ' The capture comes before ShowDialog, so the dialog is not in the image.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Unscaled at the page origin. HasMorePages stays False, so one page prints.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

End Class
