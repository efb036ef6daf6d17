''' <summary>
''' Builds a printable sheet from DepAcceuilPlancher when it loads. It fills a layer table that ends
''' with a ground row, then the options, the two configuration inputs with their captions and units,
''' the wall thickness, the thickness and U results, the company name and the date. Every value is
''' copied as text from the other form, without conversion. The print icon captures the form into
''' memoryImage before the print dialog opens, and the PrintPage handler draws that single image.
''' </summary>
Public Class Dép_Plancher_Feuille_Calcul

    Private Sub Dép_Plancher_Feuille_Calcul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' La feuille reprend la page Plancher telle qu'elle est à l'ouverture, textes tels quels :
        ' une ligne par composant ; le dernier (le sol) n'a que sa conductivité.
        Dim n As Integer = DepAcceuilPlancher.CB_nombre_comp.SelectedIndex + 2
        Dim c As Control.ControlCollection = DepAcceuilPlancher.Controls
        DGV_couches.Rows.Clear()
        For i As Integer = 1 To n
            If i < n Then
                DGV_couches.Rows.Add(i, c("TB_typecomp_" & i).Text, c("TB_typemat_" & i).Text, c("TB_ep_" & i).Text, c("TB_lambda_" & i).Text, c("TB_Rcomp_" & i).Text)
            Else
                ' The empty strings keep this row's cell count equal to the other rows, so the
                ' conductivity stays in its own column.
                DGV_couches.Rows.Add(i, c("TB_typecomp_" & i).Text, c("TB_typemat_" & i).Text, "", c("TB_lambda_" & i).Text, "")
            End If
        Next
        LBL_nombre.Text = DepAcceuilPlancher.CB_nombre_comp.Text
        LBL_cas.Text = DepAcceuilPlancher.CB_HIVER_ETE.Text
        LBL_config.Text = DepAcceuilPlancher.CB_choix_config.Text
        ' Label27 and Label28 are copied with " :" appended, so these headings follow the plancher
        ' page's current captions.
        Label7.Text = DepAcceuilPlancher.Label27.Text & " :"
        ' Caption, value and unit are joined with single spaces. Caption "A", value "3" and unit
        ' "m" give "A 3 m". An empty value leaves two adjacent spaces.
        LBL_box1.Text = DepAcceuilPlancher.LB_box1.Text & " " & DepAcceuilPlancher.TB_Box1.Text & " " & DepAcceuilPlancher.LB_box1_unit.Text
        Label8.Text = DepAcceuilPlancher.Label28.Text & " :"
        LBL_box2.Text = DepAcceuilPlancher.LB_box2.Text & " " & DepAcceuilPlancher.TB_Box2.Text & " " & DepAcceuilPlancher.LB_box2_unit.Text
        LBL_emur.Text = DepAcceuilPlancher.LB_emur.Text & " " & DepAcceuilPlancher.TB_Emur.Text & " " & DepAcceuilPlancher.LB_emur_unit.Text
        LBL_ep.Text = DepAcceuilPlancher.TB_ResultatEp.Text
        LBL_U.Text = DepAcceuilPlancher.TB_ResultatU.Text
        LBL_societe.Text = Accueil.TextBox1.Text
        LBL_date.Text = "Le " & DateTime.Today
    End Sub

    ''' <summary>
    ''' Filled by CaptureScreen and read by PrintPage. Printing draws whatever was captured last.
    ''' </summary>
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
        ' The previous bitmap is disposed before the new capture replaces it, so repeated prints
        ' do not pile up GDI memory.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' The bitmap is the full form size, but only the client-area width and height are copied,
        ' starting at the top-left of the form's drawing surface.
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

        ' The capture runs before the dialog is shown, so the dialog is not part of the image.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the stored capture at the page origin without scaling, on one page.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

End Class
