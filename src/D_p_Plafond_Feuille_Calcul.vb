''' <summary>
''' Reproduces the plafond page (DepAcceuilPlafond) as a printable sheet. On Load, affCouches copies
''' one table row per selected layer, and affValeurs copies the calculation options, the U value and
''' the total thickness, all as displayed text. CBox_LNC decides whether U comes from
''' TB_ResultatU_LNC or from TB_ResultatU. The print icon captures the form into memoryImage before
''' the print dialog opens, and PrintPage draws that one image, so the capture must come before
''' printing.
''' </summary>
Public Class Dép_Plafond_Feuille_Calcul

    ' Couches de la page plafond : composant, matériau, épaisseur, conductivité et résistance de
    ' chaque ligne retenue par le nombre de composants.
    Public Function affCouches()
        DataGridView1.Rows.Clear()
        ' With SelectedIndex 3 the rows for boxes _1 to _4 are added. With no selection (-1) the
        ' loop runs zero times and the table stays empty. Boxes are looked up by name among
        ' DepAcceuilPlafond's direct controls, so a renamed box makes .Text throw.
        For i As Integer = 1 To DepAcceuilPlafond.CB_nombre_comp.SelectedIndex + 1
            DataGridView1.Rows.Add(DepAcceuilPlafond.Controls("TB_typecomp_" & i).Text, DepAcceuilPlafond.Controls("TB_typemat_" & i).Text, _
                DepAcceuilPlafond.Controls("TB_ep_" & i).Text, DepAcceuilPlafond.Controls("TB_lambda_" & i).Text, DepAcceuilPlafond.Controls("TB_Rcomp_" & i).Text)
        Next
        Return Nothing
    End Function

    Public Function affValeurs()
        'options du calcul
        LBL_incl.Text = DepAcceuilPlafond.CB_incl.Text
        LBL_cas.Text = DepAcceuilPlafond.CB_HIVER_ETE.Text
        ' One test sets both the Oui/Non label and the U source, so the two cannot disagree on the
        ' sheet.
        If DepAcceuilPlafond.CBox_LNC.Checked Then
            LBL_LNC.Text = "Oui"
            LBL_U.Text = DepAcceuilPlafond.TB_ResultatU_LNC.Text
        Else
            LBL_LNC.Text = "Non"
            LBL_U.Text = DepAcceuilPlafond.TB_ResultatU.Text
        End If
        LBL_ep.Text = DepAcceuilPlafond.TB_ResultatEp.Text
        Return Nothing
    End Function

    Private Sub Dép_Plafond_Feuille_Calcul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both reads happen once, at Load. Later edits on the plafond page appear only when the
        ' sheet is loaded again.
        affCouches()
        affValeurs()
        Label16.Text = Accueil.TextBox1.Text ' société saisie sur la page d'accueil
        Label15.Text = "Le " & DateTime.Today
    End Sub

    Private memoryImage As Bitmap

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Close()
    End Sub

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
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposing the previous capture before replacing it releases its GDI memory when the user
        ' prints several times.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1

        ' The capture is taken before ShowDialog, so the dialog does not cover the form in the
        ' printed image.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the captured image unscaled at the page origin. HasMorePages stays False, so
        ' exactly one page prints.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

End Class
