''' <summary>
''' A dialog that returns OK or Cancel to its caller and can print a snapshot of itself. The
''' PictureBox1 click copies the client area into memoryImage with CaptureScreen, shows PrintDialog1
''' for PrintDocument1 and prints only when the answer is OK. PrintPage then draws that bitmap at
''' the page origin. memoryImage is the only link between the capture and the print handler, so the
''' capture must come before Print.
''' </summary>
Public Class Methode_conformite_chaudiere
    Dim memoryImage As Bitmap

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before Close lets a caller that opened this form with ShowDialog
        ' read which button was pressed.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' A snapshot from an earlier click is released before the new one replaces it.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        BitBlt(dc2, 0, 0, ClientRectangle.Width, ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr,
       ByVal nXDest As Integer, ByVal nYDest As Integer,
       ByVal nWidth As Integer, ByVal nHeight As Integer,
       ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer,
       ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PrintDialog1.Document = PrintDocument1
        CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub
End Class
