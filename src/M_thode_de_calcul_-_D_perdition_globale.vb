Public Class Méthode_de_calcul___Déperdition_globale

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub

    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private memoryImage As Bitmap     ' Declare a bitmap.

    ' capture the form picture here
    Private Sub CaptureScreen()

        ' Creates a graphics based on the form
        Dim myGraphics As Graphics = Me.CreateGraphics()


        ' Create a bitmap and a Graphics to save the current image of the form.

        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        ' Uses memory copy to save the image into the memory Graphics. 
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()

        ' Copies only the client area, starting at its top-left, into the bitmap; the source
        ' handle must still be held when this runs.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts must be released before either Graphics is used again.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        Me.PrintDialog1.AllowSomePages = True
        ' Show the help button.
        Me.PrintDialog1.ShowHelp = True

        Me.PrintDialog1.Document = PrintDocument1

        CaptureScreen()
        Dim result As DialogResult = Me.PrintDialog1.ShowDialog()
        ' If the result is OK then print the document.


        ' Set after the dialog closes, so every print from here is landscape.
        Me.PrintDocument1.DefaultPageSettings.Landscape = True

        If (result = DialogResult.OK) Then
            Me.PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' memoryImage is only set by CaptureScreen, which the print click runs before Print; it is
        ' drawn unscaled at the page origin.
        e.Graphics.DrawImage(Me.memoryImage, 0, 0)
    End Sub
End Class
