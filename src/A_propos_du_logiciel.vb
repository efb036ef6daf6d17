''' <summary>
''' A credits form: clicking its pictures or its link opens a web page in the system's default
''' handler, one picture closes the form, and another prints a snapshot of the form. Every page is
''' opened by passing the address to rundll32 with url.dll's FileProtocolHandler through Shell, so
''' the form does not wait for the page to open. Printing takes two steps that share the memoryImage
''' field: CaptureScreen copies the on-screen pixels into it, and then the PrintPage handler draws
''' it onto the page.
''' </summary>
Public Class A_propos_du_logiciel

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.institute.example/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.department.example/site/")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.institute.example/")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.department.example/site/")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.university.example/index_flash.jsp")
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

        Me.Close()
    End Sub

    ' paragraphe suivant import pour impression image

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
    ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
    ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' Holds the latest capture; only CaptureScreen sets it, so the PrintPage handler needs a
    ''' capture to have run first.
    ''' </summary>
    Private memoryImage As Bitmap
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposes the previous capture before replacing it, so repeated prints do not keep old
        ' bitmaps alive.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' The bitmap is as large as the whole form, but the copy below covers only
        ' ClientRectangle's width and height, starting at the bitmap's top-left.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        Dim dc1 As IntPtr
        Dim dc2 As IntPtr
        ' A Graphics cannot be drawn on while its HDC is held, so each GetHdc is paired with a
        ' ReleaseHdc before disposal.
        dc1 = myGraphics.GetHdc
        dc2 = memoryGraphics.GetHdc
        ' SourceCopy copies the pixels unchanged, so the capture shows whatever is currently
        ' visible on screen over the form.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the capture at the page's top-left corner at the bitmap's own size, with no
        ' scaling to the page.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        'parties du codes pour impression écran 
        ' Open the PrintDocument,impression du formulaire avec le resultat de facon graphique 
        CaptureScreen()
        ' The capture must come before Print, because PrintPage only reads memoryImage; no print
        ' dialog is shown here.
        PrintDocument1.Print()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This is the handler actually wired to LinkLabel1's link click, and it uses the same
        ' rundll32 call as the pictures.
        Shell("rundll32.exe url.dll,FileProtocolHandler http://www.school.example/prireno")
    End Sub

    Private Sub A_propos_du_logiciel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
