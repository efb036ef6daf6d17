' Shows a printable result sheet for individual simultaneity. On load it copies the total
' coefficient, the diameter and the header texts from two other open forms, and it reveals a
' picture box for each fixture type whose count is above zero. Printing works in two steps that
' share the memoryImage field: CaptureScreen copies the form's pixels into a bitmap, then the
' PrintPage handler draws that bitmap on the page. Another picture box closes the form.
Imports System.Drawing.Printing


Public Class Feuille_de_calcul___Simultanéité_individuelle


    ''' <summary>
    ''' Raw GDI block copy; the only caller passes CopyPixelOperation.SourceCopy as dwRop and
    ''' ignores the return value.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private Sub Méthode_de_calcul___simultanéité_individuelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Affecter à "Label17" la valeur du coefficient total
        Label17.Text = Installations_alimentation_d_eau_sanitaire.TextBox40.Text


        'Affection du diamètre correspondant au coefficient total
        Label8.Text = Installations_alimentation_d_eau_sanitaire.TextBox36.Text & "mm"
        ' Each count is text compared with a number, so VB converts it to Double, and text that is
        ' not numeric raises a conversion error. Several counts share one picture box, and any one
        ' of them above zero is enough to show it. Visibility is only ever set to True here, so
        ' unmatched boxes keep their designer setting.
        If Installations_alimentation_d_eau_sanitaire.ComboBox1.Text > 0 Then
            PictureBox2.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox2.Text > 0 Then
            PictureBox2.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox3.Text > 0 Then
            PictureBox8.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox4.Text > 0 Then
            PictureBox8.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox5.Text > 0 Then
            PictureBox2.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox6.Text > 0 Then
            PictureBox9.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox7.Text > 0 Then
            PictureBox7.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox8.Text > 0 Then
            PictureBox9.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox9.Text > 0 Then
            PictureBox3.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox10.Text > 0 Then
            PictureBox3.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox11.Text > 0 Then
            PictureBox3.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox12.Text > 0 Then
            PictureBox3.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox13.Text > 0 Then
            PictureBox8.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox14.Text > 0 Then
            PictureBox10.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox15.Text > 0 Then
            PictureBox8.Visible = True
        End If
        If Installations_alimentation_d_eau_sanitaire.ComboBox14.Text > 0 Then
            PictureBox10.Visible = True
        End If
        ' A bathtub volume of exactly 150 shows the lower row. PictureBox10 labels both volume
        ' rows. The volume is read only when a bathtub is counted, so an empty box does no harm
        ' otherwise.
        If (Installations_alimentation_d_eau_sanitaire.ComboBox14.Text > 0 AndAlso Installations_alimentation_d_eau_sanitaire.TextBox33.Text <= 150) Then
            PictureBox11.Visible = True
        End If
        ' With a bathtub counted, exactly one of the two volume rows appears: 120 shows
        ' PictureBox11 through the test above, and 200 shows PictureBox12 here.
        If (Installations_alimentation_d_eau_sanitaire.ComboBox14.Text > 0 AndAlso Installations_alimentation_d_eau_sanitaire.TextBox33.Text > 150) Then
            PictureBox12.Visible = True
        End If
        ' The header fields come from the Accueil form, which must already hold its values when
        ' this sheet loads.
        Label20.Text = Accueil.TextBox1.Text
        Label16.Text = Accueil.TextBox2.Text
        Label84.Text = "Le " & Date.Today
    End Sub
    Private WithEvents PrintDocument As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Filled by CaptureScreen and drawn by PrintPage; it stays Nothing until the first capture.
    ''' </summary>
    Private memoryImage As Bitmap

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposing the previous capture keeps repeated print clicks from each holding on to a
        ' bitmap.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' A Graphics object cannot draw while its HDC is held, so both HDCs are released before
        ' the Graphics objects are disposed.
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' Only the client area is copied, so the part of the window-sized
        ' bitmap beyond it stays unpainted.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1
        ' Capturing before ShowDialog means the print dialog is not over the form when its pixels
        ' are copied.
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        ' The capture above must exist before Print, because PrintPage draws memoryImage.
        ' Landscape is needed for the 776-pixel-wide sheet to fit across the page.
        PrintDocument1.DefaultPageSettings.Landscape = True
        ' Cancelling the dialog keeps the capture in memory but prints nothing.
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Draws the capture at the page origin without scaling, and HasMorePages is left False, so
        ' the job prints one page.
        e.Graphics.DrawImage(memoryImage, 0, 0)

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Closes only this sheet; the forms it read its values from are not touched.
        Me.Close()
    End Sub

End Class
