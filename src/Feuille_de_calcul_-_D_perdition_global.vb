''' <summary>
''' Shows the rows of dep_global's DataGridView as a sideways table of auto-sized labels, one column
''' per grid row, and can print a snapshot of the window. The Load handler builds and places the
''' labels. The print picture box copies the window into the shared memoryImage bitmap, shows the
''' print dialog, and prints on OK. The PrintPage handler then draws that bitmap, so the capture has
''' to run before Print is called. The other picture box closes the form.
''' </summary>
Public Class Feuille_de_calcul___Déperdition_global
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long
    Private Sub Feuille_de_calcul___Déperdition_global_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nbscroll As Integer
        Dim Label_Scroll() As Label
        Dim Label_U() As Label
        Dim Label_S() As Label
        Dim Label_Ti() As Label
        Dim Label_Te() As Label
        Dim Label_b() As Label
        Dim Label_Dep() As Label
        Dim y, x As Double
        nbscroll = dep_global.DataGridView1.RowCount
        ' One label of each column per grid row, however many rows the grid holds.
        ReDim Label_Scroll(nbscroll), Label_U(nbscroll), Label_S(nbscroll), Label_Ti(nbscroll), Label_Te(nbscroll), Label_b(nbscroll), Label_Dep(nbscroll)
        x = 70
        y = 70
        ' Each grid row becomes a vertical column. Row 1 sits at x 70, row 2 at x 110, and so on,
        ' 40 pixels apart. Its seven fields stack downward at y 100, 130 and so on down to 280.
        For m = 1 To nbscroll
            ' The inline array holds references to the seven arrays, so assigning through colonne
            ' fills the named arrays themselves.
            For Each colonne In {Label_Scroll, Label_U, Label_S, Label_Ti, Label_Te, Label_b, Label_Dep}
                colonne(m - 1) = New Label With {.AutoSize = True}
                Controls.Add(colonne(m - 1))
            Next
            Label_Scroll(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("nom").Value)
            Label_U(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("U").Value)
            Label_S(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("S").Value)
            Label_Ti(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("Ti").Value)
            Label_Te(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("Te").Value)
            Label_b(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("b").Value)
            Label_Dep(m - 1).Text = CStr(dep_global.DataGridView1.Rows(m - 1).Cells("Dep").Value)
            Label_Scroll(m - 1).Location = New System.Drawing.Point(x, y + 30)
            Label_U(m - 1).Location = New System.Drawing.Point(x, y + 60)
            Label_S(m - 1).Location = New System.Drawing.Point(x, y + 90)
            Label_Ti(m - 1).Location = New System.Drawing.Point(x, y + 120)
            Label_Te(m - 1).Location = New System.Drawing.Point(x, y + 150)
            Label_b(m - 1).Location = New System.Drawing.Point(x, y + 180)
            Label_Dep(m - 1).Location = New System.Drawing.Point(x, y + 210)
            x = x + 40
            y = 70
        Next
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Close()
    End Sub
    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument
    Dim memoryImage As Bitmap
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' Disposing the previous bitmap before replacing it frees the image left over from an
        ' earlier print attempt.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' Only the client area is copied from the window's device context into the bitmap,
        ' starting at its top-left corner.
        BitBlt(dc2, 0, 0, ClientRectangle.Width, ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts are released before their Graphics objects are disposed, since a
        ' Graphics object cannot draw while its handle is held.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1
        CaptureScreen()
        Dim dr As DialogResult = PrintDialog1.ShowDialog()
        ' Capturing before ShowDialog means the modal dialog is not yet on screen when the window
        ' is copied.
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (dr = System.Windows.Forms.DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the captured bitmap unscaled at the page's top-left corner. HasMorePages is never
        ' set, so exactly one page is printed.
        e.Graphics.DrawImage(Me.memoryImage, 0, 0)
    End Sub
End Class
