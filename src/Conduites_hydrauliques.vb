' Makes a form whose picture boxes act as buttons: each shows a highlighted image while the mouse
' is over it and its normal image when the mouse leaves. Clicks close the form, open other forms
' or print. Printing shares the memoryImage field across two steps: the click captures the form
' into it, then the page handler draws it. The capture must come before Print.
Imports System.Drawing.Printing
Public Class Conduites_hydrauliques
    ''' <summary>
    ''' Holds the latest capture between the print click and the page event, and is replaced on each
    ''' capture.
    ''' </summary>
    Dim memoryImage As Bitmap
    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Acceuil_clique
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Acceuil
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Me.Close()
    End Sub
    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Image = My.Resources.Imprimer_clique
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = My.Resources.Imprimer
    End Sub
    ''' <summary>
    ''' Copies the form's on-screen pixels into memoryImage by blitting from the form's device
    ''' context to one taken from a Graphics over the bitmap.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposes the previous capture before it is replaced.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' The bitmap is sized to the whole window, but the copy below covers only the client area
        ' at its top-left corner.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        BitBlt(dc2, 0, 0, ClientRectangle.Width, ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both handles are released before their Graphics objects are disposed, because a Graphics
        ' cannot be used while its HDC is held.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' This is the Win32 block transfer, and SourceCopy copies the source pixels unchanged.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr,
       ByVal nXDest As Integer, ByVal nYDest As Integer,
       ByVal nWidth As Integer, ByVal nHeight As Integer,
       ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer,
       ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long
    ''' <summary>
    ''' Draws the capture at the page origin; HasMorePages is never set, so the job prints one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        CaptureScreen()
        ' Landscape is set before Print so that this job uses it.
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub
    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources.Remise_à_zéro_clique
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.Remise_à_zéro
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
    End Sub
    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Aide_sur_la_page_clique
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Aide_sur_la_page
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' Show returns at once, so this form stays usable while the other is open.
        Méthode_de_calcul___Conduites_hydrauliques.Show()
    End Sub
    Private Sub PictureBox12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter
        PictureBox12.Image = My.Resources.Feuille_de_calcul_clique
    End Sub
    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        PictureBox12.Image = My.Resources.Feuille_de_calcul
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Feuille_de_calcul___Conduites_hydrauliques.Show()
    End Sub

    Private Sub PictureBox9_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        FAQ.Show()
    End Sub
End Class
