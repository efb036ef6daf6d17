''' <summary>
''' Feuille de calcul de PDC_conduites_aérauliques : débit, vitesse, dimensions, longueur, pertes
''' de charges linéaires, singularités, somme des ζ et pertes de charges singulières.
''' </summary>
Public Class Feuille_de_calcul___PDC_Conduites_hydrauliques

    ''' <summary>
    ''' Fills every label from the default instance of PDC_conduites_aérauliques, so that form's
    ''' fields should already hold their results when this sheet loads. Text is copied as it stands,
    ''' with no conversion or check, so an empty field gives a label with only its caption and unit.
    ''' </summary>
    Private Sub Feuille_de_calcul___PDC_Conduites_hydrauliques_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Les valeurs sont copiées une fois, au chargement, depuis la page de calcul.
        With PDC_conduites_aérauliques
            LBL_debit.Text = "Débit = " & .TextBox5.Text & " m³/h"
            LBL_vitesse.Text = "Vitesse de l'air imposée = " & .TextBox1.Text & " m/s"
            ' RadioButton1 picks the dimension line: when checked, the duct is round and the
            ' TextBox13 and TextBox11 diameters are shown; otherwise TextBox10 and TextBox12 give
            ' the a × b sides.
            If .RadioButton1.Checked Then
                LBL_conduite.Text = "Conduite cylindrique : " & .ComboBox2.Text
                LBL_dimensions.Text = "Dth = " & .TextBox13.Text & " mm, DN = " & .TextBox11.Text & " mm"
            Else
                LBL_conduite.Text = "Conduite rectangulaire"
                LBL_dimensions.Text = "a × b = " & .TextBox10.Text & " × " & .TextBox12.Text & " mm"
            End If
            LBL_longueur.Text = "Longueur de la canalisation = " & .TextBox9.Text & " mm"
            LBL_lineaire.Text = "Pertes de charges linéaires = " & .TextBox6.Text & " Pa"
            ' Builds one line per singularity, joined with vbCrLf, each with its sizes or r/D, the
            ' ComboBox choice and its ζ; the total shown next comes from TextBox25.
            LBL_singularites.Text = "Elargissement brusque (" & .TextBox8.Text & " → " & .TextBox15.Text & " mm) : " & .ComboBox1.Text & ", ζ = " & .TextBox32.Text & vbCrLf &
                "Elargissement conique (" & .TextBox17.Text & " → " & .TextBox16.Text & " mm) : " & .ComboBox3.Text & ", ζ = " & .TextBox31.Text & vbCrLf &
                "Coude 30° (r/D = " & .ComboBox13.Text & ") : " & .ComboBox4.Text & ", ζ = " & .TextBox30.Text & vbCrLf &
                "Coude 45° (r/D = " & .ComboBox14.Text & ") : " & .ComboBox5.Text & ", ζ = " & .TextBox29.Text & vbCrLf &
                "Coude 60° (r/D = " & .ComboBox15.Text & ") : " & .ComboBox6.Text & ", ζ = " & .TextBox28.Text & vbCrLf &
                "Coude 75° (r/D = " & .ComboBox16.Text & ") : " & .ComboBox7.Text & ", ζ = " & .TextBox27.Text & vbCrLf &
                "Coude 90° (r/D = " & .ComboBox17.Text & ") : " & .ComboBox8.Text & ", ζ = " & .TextBox26.Text
            LBL_zeta.Text = "Somme des coefficients ζ = " & .TextBox25.Text
            LBL_singuliere.Text = "Pertes de charges singulières = " & .TextBox7.Text & " Pa"
        End With
        ' The company name is read from the Accueil form; DateTime.Today has a midnight time part,
        ' so the string concatenation shows only the date.
        LBL_societe.Text = Accueil.TextBox1.Text
        LBL_date.Text = "Le " & DateTime.Today
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds the latest screen capture; PrintPage draws this bitmap, so CaptureScreen must run
    ''' before printing.
    ''' </summary>
    Private memoryImage As Bitmap

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' Copies the form's client area pixel for pixel into memoryImage with GDI BitBlt, from the
    ''' window's device context into the bitmap's. Any previous bitmap is disposed first, and both
    ''' device contexts are released before their Graphics objects are disposed.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size()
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

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = Me.PrintDocument1
        ' The capture is taken before the dialog opens, so the print dialog does not appear in the
        ' image.
        Call CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        ' Landscape is set after the dialog closes but before Print, so it applies to the printed
        ' page.
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws the captured bitmap at the page origin. HasMorePages is never set, so the output is
    ''' one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
End Class
