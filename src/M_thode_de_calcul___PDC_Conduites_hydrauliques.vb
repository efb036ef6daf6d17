''' <summary>
''' Méthode de calcul des pertes de charges des conduites aérauliques (image Aide_pdc), ouverte par
''' l'aide de PDC_conduites_aérauliques.
''' </summary>
Public Class Méthode_de_calcul___PDC_Conduites_hydrauliques

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds the snapshot that CaptureScreen takes and PrintDocument1_PrintPage draws.
    ''' PictureBox5_Click captures before it opens the dialog, so the bitmap is filled before Print
    ''' runs.
    ''' </summary>
    Private memoryImage As Bitmap

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' A snapshot from an earlier click is released before the new bitmap takes its place.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        ' Only the client area is copied, starting at its top-left corner; SourceCopy copies the
        ' pixels unchanged.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' The user may pick a page range, but PrintPage never sets HasMorePages, so each Print
        ' call produces a single page.
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.ShowHelp = True
        Me.PrintDialog1.Document = PrintDocument1
        CaptureScreen()
        Dim result As DialogResult = Me.PrintDialog1.ShowDialog()
        ' Landscape is set after the dialog returns and just before Print, so it applies to the
        ' job started below.
        Me.PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Me.memoryImage, 0, 0)
    End Sub
End Class
