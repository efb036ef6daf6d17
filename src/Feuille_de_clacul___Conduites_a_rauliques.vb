' Shows a calculation sheet for air ducts, filled from the open Conduites_aérauliques form, and
' prints it. On load, the flow values are copied into labels and one diagram is shown based on
' ComboBox1. To print, CaptureScreen copies the form's pixels into memoryImage before the print
' dialog opens. PrintPage then draws that bitmap on a landscape page.
Imports System.Drawing.Printing

Public Class Feuille_de_clacul___Conduites_aérauliques

    Private Sub Feuille_de_clacul___Conduites_aérauliques_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are copied once, at load, so later edits on the source form do not reach this
        ' sheet.
        Label3.Text = Conduites_aérauliques.TextBox9.Text  'Débit total
        Label4.Text = Conduites_aérauliques.TextBox1.Text  '1
        Label5.Text = Conduites_aérauliques.TextBox2.Text  '2
        Label6.Text = Conduites_aérauliques.TextBox3.Text  '3
        Label7.Text = Conduites_aérauliques.TextBox4.Text  '4

        ' Only an exact match of "1" to "4" or "5 ou plus" shows a diagram; any other text, empty
        ' included, leaves the pictures as set in the designer.
        If Conduites_aérauliques.ComboBox1.Text = "1" Then
            PictureBox2.Visible = True
        End If
        If Conduites_aérauliques.ComboBox1.Text = "2" Then
            PictureBox3.Visible = True
        End If
        If Conduites_aérauliques.ComboBox1.Text = "3" Then
            PictureBox7.Visible = True
        End If
        If Conduites_aérauliques.ComboBox1.Text = "4" Then
            PictureBox4.Visible = True
        End If
        If Conduites_aérauliques.ComboBox1.Text = "5 ou plus" Then
            PictureBox8.Visible = True
        End If

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub
    Private WithEvents PrintDocument As New PrintDocument

    Dim memoryImage As Bitmap

    ''' <summary>
    ''' The bitmap takes the full form size, but BitBlt copies only the client-area size from the
    ''' screen.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size()
        ' The previous capture is disposed first, so repeated prints do not pile up bitmaps.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts are released before their Graphics objects are disposed.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        myGraphics.Dispose()
        memoryGraphics.Dispose()
    End Sub

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = Me.PrintDocument1
        ' Capturing before ShowDialog keeps the print dialog out of the image.
        Call CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        ' The capture above ran even when the dialog is cancelled. PrintPage relies on it having run
        ' before Print.
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The capture is drawn unscaled at the page origin, so a form larger than the page is
        ' clipped.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
End Class
