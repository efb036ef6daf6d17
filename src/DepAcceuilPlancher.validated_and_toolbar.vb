' Handles the floor form's per-row input checks, the decimal-separator rewrite and the toolbar
' buttons. Each thickness and conductivity handler here calls effschéma, turns dots into commas,
' tests the text, and then paints the box and its two labels coral on failure or white on success.
' Conductivity also refuses zero. Resistance boxes are rewritten on every text change, not on
' validation. The toolbar opens other forms, gates the calculation sheet on Fdc, swaps hover
' images, prints a bitmap capture of the form and clears the rows. PrintDocument1_PrintPage only
' draws the memoryImage that CaptureScreen leaves, so CaptureScreen has to run before Print.
Imports System.Runtime.InteropServices

Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Initialisation"

    ''' <summary>
    ''' Conductivity check for row 2, run when focus leaves the box. effschéma runs first on every
    ''' pass, before the test, so it runs whether the value is then accepted or refused.
    ''' </summary>
    Private Sub TB_lambda_2_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_2.Validated
        effschéma()
        ' "0.035" becomes "0,035" before the checks. Writing Text here does not raise Validated
        ' again. How IsNumeric and CDbl then read the comma depends on the current culture.
        TB_lambda_2.Text = Replace(TB_lambda_2.Text, ".", ",")
        ' An empty box fails IsNumeric, so leaving the field blank also marks the row invalid and
        ' shows the message.
        If TB_lambda_2.Text Is Nothing Or IsNumeric(TB_lambda_2.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 2 est invalide")
            TB_lambda_2.BackColor = Color.LightCoral
            LB_lambda_2.BackColor = Color.LightCoral
            LB_lambdaunit_2.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_2.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_2.BackColor = Color.LightCoral
            LB_lambda_2.BackColor = Color.LightCoral
            LB_lambdaunit_2.BackColor = Color.LightCoral
        Else
            ' Success sets all three controls back to white, so a row flagged earlier clears only
            ' when this handler next accepts its value.
            TB_lambda_2.BackColor = Color.White
            LB_lambda_2.BackColor = Color.White
            LB_lambdaunit_2.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Setting Text inside TextChanged raises this event once more. The second pass finds no
    ''' dot but the unit's, put back, and leaves the text as it is, so the handler re-enters only
    ''' once. This field gets no numeric check.
    ''' </summary>
    Private Sub TB_Rcomp_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_2.TextChanged
        ' Worked example: "0.25 m².K/W" becomes "0,25 m²,K/W" after the first Replace, and the
        ' second Replace puts the unit's dot back, which gives "0,25 m².K/W".
        TB_Rcomp_2.Text = TB_Rcomp_2.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub
    ''' <summary>
    ''' Thickness check for row 3. It uses the same dot-to-comma step and numeric test as
    ''' conductivity but has only two branches, so a thickness of "0" passes and turns white.
    ''' </summary>
    Private Sub TB_ep_3_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_3.Validated
        effschéma()
        TB_ep_3.Text = Replace(TB_ep_3.Text, ".", ",")
        If TB_ep_3.Text Is Nothing Or IsNumeric(TB_ep_3.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 3 est invalide")
            TB_ep_3.BackColor = Color.LightCoral
            LB_ep_3.BackColor = Color.LightCoral
            LB_epunit_3.BackColor = Color.LightCoral
        Else
            TB_ep_3.BackColor = Color.White
            LB_ep_3.BackColor = Color.White
            LB_epunit_3.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Row 3 conductivity differs from row 2 only in control names and the row number in the
    ''' message.
    ''' </summary>
    Private Sub TB_lambda_3_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_3.Validated
        effschéma()
        TB_lambda_3.Text = Replace(TB_lambda_3.Text, ".", ",")
        If TB_lambda_3.Text Is Nothing Or IsNumeric(TB_lambda_3.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 3 est invalide")
            TB_lambda_3.BackColor = Color.LightCoral
            LB_lambda_3.BackColor = Color.LightCoral
            LB_lambdaunit_3.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_3.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_3.BackColor = Color.LightCoral
            LB_lambda_3.BackColor = Color.LightCoral
            LB_lambdaunit_3.BackColor = Color.LightCoral
        Else
            TB_lambda_3.BackColor = Color.White
            LB_lambda_3.BackColor = Color.White
            LB_lambdaunit_3.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Only the exact text "m²,K/W" gets its dot back. Other dots stay as commas, so "m2.K/W"
    ''' becomes "m2,K/W".
    ''' </summary>
    Private Sub TB_Rcomp_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_3.TextChanged
        TB_Rcomp_3.Text = TB_Rcomp_3.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 4 thickness differs from row 3 only in control names and the row number shown in the
    ''' message.
    ''' </summary>
    Private Sub TB_ep_4_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_4.Validated
        effschéma()
        TB_ep_4.Text = Replace(TB_ep_4.Text, ".", ",")
        If TB_ep_4.Text Is Nothing Or IsNumeric(TB_ep_4.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 4 est invalide")
            TB_ep_4.BackColor = Color.LightCoral
            LB_ep_4.BackColor = Color.LightCoral
            LB_epunit_4.BackColor = Color.LightCoral
        Else
            TB_ep_4.BackColor = Color.White
            LB_ep_4.BackColor = Color.White
            LB_epunit_4.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_4_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_4.Validated
        effschéma()
        TB_lambda_4.Text = Replace(TB_lambda_4.Text, ".", ",")
        If TB_lambda_4.Text Is Nothing Or IsNumeric(TB_lambda_4.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 4 est invalide")
            TB_lambda_4.BackColor = Color.LightCoral
            LB_lambda_4.BackColor = Color.LightCoral
            LB_lambdaunit_4.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_4.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_4.BackColor = Color.LightCoral
            LB_lambda_4.BackColor = Color.LightCoral
            LB_lambdaunit_4.BackColor = Color.LightCoral
        Else
            TB_lambda_4.BackColor = Color.White
            LB_lambda_4.BackColor = Color.White
            LB_lambdaunit_4.BackColor = Color.White
        End If
    End Sub
    Private Sub TB_Rcomp_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_4.TextChanged
        TB_Rcomp_4.Text = TB_Rcomp_4.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 5 thickness: a negative entry such as "-2" is numeric, so it is accepted and painted
    ''' white. Only text that IsNumeric rejects is flagged.
    ''' </summary>
    Private Sub TB_ep_5_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_5.Validated
        effschéma()
        TB_ep_5.Text = Replace(TB_ep_5.Text, ".", ",")
        If TB_ep_5.Text Is Nothing Or IsNumeric(TB_ep_5.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 5 est invalide")
            TB_ep_5.BackColor = Color.LightCoral
            LB_ep_5.BackColor = Color.LightCoral
            LB_epunit_5.BackColor = Color.LightCoral
        Else
            TB_ep_5.BackColor = Color.White
            LB_ep_5.BackColor = Color.White
            LB_epunit_5.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_5_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_5.Validated
        effschéma()
        TB_lambda_5.Text = Replace(TB_lambda_5.Text, ".", ",")
        If TB_lambda_5.Text Is Nothing Or IsNumeric(TB_lambda_5.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 5 est invalide")
            TB_lambda_5.BackColor = Color.LightCoral
            LB_lambda_5.BackColor = Color.LightCoral
            LB_lambdaunit_5.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_5.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_5.BackColor = Color.LightCoral
            LB_lambda_5.BackColor = Color.LightCoral
            LB_lambdaunit_5.BackColor = Color.LightCoral
        Else
            TB_lambda_5.BackColor = Color.White
            LB_lambda_5.BackColor = Color.White
            LB_lambdaunit_5.BackColor = Color.White
        End If
    End Sub
    Private Sub TB_Rcomp_5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_5.TextChanged
        TB_Rcomp_5.Text = TB_Rcomp_5.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 6 thickness. effschéma is called before the test, so it also runs when the value is then
    ''' refused.
    ''' </summary>
    Private Sub TB_ep_6_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_6.Validated
        effschéma()
        TB_ep_6.Text = Replace(TB_ep_6.Text, ".", ",")
        If TB_ep_6.Text Is Nothing Or IsNumeric(TB_ep_6.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 6 est invalide")
            TB_ep_6.BackColor = Color.LightCoral
            LB_ep_6.BackColor = Color.LightCoral
            LB_epunit_6.BackColor = Color.LightCoral
        Else
            TB_ep_6.BackColor = Color.White
            LB_ep_6.BackColor = Color.White
            LB_epunit_6.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_6_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_6.Validated
        effschéma()
        TB_lambda_6.Text = Replace(TB_lambda_6.Text, ".", ",")
        If TB_lambda_6.Text Is Nothing Or IsNumeric(TB_lambda_6.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 6 est invalide")
            TB_lambda_6.BackColor = Color.LightCoral
            LB_lambda_6.BackColor = Color.LightCoral
            LB_lambdaunit_6.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_6.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_6.BackColor = Color.LightCoral
            LB_lambda_6.BackColor = Color.LightCoral
            LB_lambdaunit_6.BackColor = Color.LightCoral
        Else
            TB_lambda_6.BackColor = Color.White
            LB_lambda_6.BackColor = Color.White
            LB_lambdaunit_6.BackColor = Color.White
        End If
    End Sub
    Private Sub TB_Rcomp_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_6.TextChanged
        TB_Rcomp_6.Text = TB_Rcomp_6.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Row 7 thickness. Whether text with digit grouping or spaces passes depends on how IsNumeric
    ''' reads it under the current culture, so the same entry may be judged differently on another
    ''' machine.
    ''' </summary>
    Private Sub TB_ep_7_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_7.Validated
        effschéma()
        TB_ep_7.Text = Replace(TB_ep_7.Text, ".", ",")
        If TB_ep_7.Text Is Nothing Or IsNumeric(TB_ep_7.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 7 est invalide")
            TB_ep_7.BackColor = Color.LightCoral
            LB_ep_7.BackColor = Color.LightCoral
            LB_epunit_7.BackColor = Color.LightCoral
        Else
            TB_ep_7.BackColor = Color.White
            LB_ep_7.BackColor = Color.White
            LB_epunit_7.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_7_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_7.Validated
        effschéma()
        TB_lambda_7.Text = Replace(TB_lambda_7.Text, ".", ",")
        If TB_lambda_7.Text Is Nothing Or IsNumeric(TB_lambda_7.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 7 est invalide")
            TB_lambda_7.BackColor = Color.LightCoral
            LB_lambda_7.BackColor = Color.LightCoral
            LB_lambdaunit_7.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_7.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_7.BackColor = Color.LightCoral
            LB_lambda_7.BackColor = Color.LightCoral
            LB_lambdaunit_7.BackColor = Color.LightCoral
        Else
            TB_lambda_7.BackColor = Color.White
            LB_lambda_7.BackColor = Color.White
            LB_lambdaunit_7.BackColor = Color.White
        End If
    End Sub
    Private Sub TB_Rcomp_7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_7.TextChanged
        TB_Rcomp_7.Text = TB_Rcomp_7.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    Private Sub TB_ep_8_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ep_8.Validated
        effschéma()
        TB_ep_8.Text = Replace(TB_ep_8.Text, ".", ",")
        If TB_ep_8.Text Is Nothing Or IsNumeric(TB_ep_8.Text) = False Then
            MsgBox("la valeur de l'épaisseur à la ligne 8 est invalide")
            TB_ep_8.BackColor = Color.LightCoral
            LB_ep_8.BackColor = Color.LightCoral
            LB_epunit_8.BackColor = Color.LightCoral
        Else
            TB_ep_8.BackColor = Color.White
            LB_ep_8.BackColor = Color.White
            LB_epunit_8.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_8_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_8.Validated
        effschéma()
        TB_lambda_8.Text = Replace(TB_lambda_8.Text, ".", ",")
        If TB_lambda_8.Text Is Nothing Or IsNumeric(TB_lambda_8.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 8 est invalide")
            TB_lambda_8.BackColor = Color.LightCoral
            LB_lambda_8.BackColor = Color.LightCoral
            LB_lambdaunit_8.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_8.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_8.BackColor = Color.LightCoral
            LB_lambda_8.BackColor = Color.LightCoral
            LB_lambdaunit_8.BackColor = Color.LightCoral
        Else
            TB_lambda_8.BackColor = Color.White
            LB_lambda_8.BackColor = Color.White
            LB_lambdaunit_8.BackColor = Color.White
        End If
    End Sub
    Private Sub TB_Rcomp_8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rcomp_8.TextChanged
        ' The reset button writes "" into this box. That raises this handler with an empty text,
        ' which both Replace calls leave empty, so no second change follows.
        TB_Rcomp_8.Text = TB_Rcomp_8.Text.Replace(".", ",").Replace("m²,K/W", "m².K/W")
    End Sub

    ''' <summary>
    ''' Same steps as row 2 conductivity, including the rejection of a zero value.
    ''' </summary>
    Private Sub TB_lambda_9_validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lambda_9.Validated
        effschéma()
        TB_lambda_9.Text = Replace(TB_lambda_9.Text, ".", ",")
        If TB_lambda_9.Text Is Nothing Or IsNumeric(TB_lambda_9.Text) = False Then
            MsgBox("la valeur de la conductivité à la ligne 9 est invalide")
            TB_lambda_9.BackColor = Color.LightCoral
            LB_lambda_9.BackColor = Color.LightCoral
            LB_lambdaunit_9.BackColor = Color.LightCoral
        ElseIf CDbl(TB_lambda_9.Text) = 0 Then
            MsgBox("Vous ne pouvez pas renseigner une conductivité nulle")
            TB_lambda_9.BackColor = Color.LightCoral
            LB_lambda_9.BackColor = Color.LightCoral
            LB_lambdaunit_9.BackColor = Color.LightCoral
        Else
            TB_lambda_9.BackColor = Color.White
            LB_lambda_9.BackColor = Color.White
            LB_lambdaunit_9.BackColor = Color.White
        End If
    End Sub

#End Region

#Region "Picturebox"

    ''' <summary>
    ''' ShowDialog opens the library form as modal, so this form waits until it closes. The three
    ''' buttons below use Show, which leaves both forms usable at once.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        DepBibli_Plancher.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each button uses the project's default form instance, so while that instance is not
    ''' disposed, repeated clicks reach the same form rather than new ones.
    ''' </summary>
    Private Sub BT_MOD_PLAF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MOD_PLAF.Click
        DepAcceuilPlafond.Show()
    End Sub
    Private Sub BT_MOD_MUR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MOD_MUR.Click
        DepAcceuilMur.Show()
    End Sub
    Private Sub BT_MOD_LIN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MOD_LIN.Click
        PageAcceuilLineique.Show()
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Fdc gates the calculation sheet. The reset button sets it to False, so after a reset the
        ' sheet stays closed until Fdc is set True again.
        If Fdc = True Then
            Dép_Plancher_Feuille_Calcul.ShowDialog()
        Else
            MsgBox("Vous devez réaliser une étude afin d'avoir accès à cette page")
        End If
    End Sub

    ''' <summary>
    ''' Hover pair: entering shows the "clique" image and leaving puts the plain one back. The
    ''' print, help, reset, sheet, FAQ and library pictures below follow the same pattern.
    ''' </summary>
    Private Sub PictureBox10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseEnter
        PictureBox10.Image = My.Resources.Acceuil_clique
    End Sub

    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        PictureBox10.Image = My.Resources.Acceuil
    End Sub

    ''' <summary>
    ''' Copies what the form shows on screen into memoryImage, the bitmap that
    ''' PrintDocument1_PrintPage draws. Any earlier capture is disposed first, so the form holds one
    ''' bitmap at a time.
    ''' </summary>
    Private Sub CaptureScreen()

        ' Create a graphics object from the form.

        Dim myGraphics As Graphics = Me.CreateGraphics()

        ' Get the size of the form.

        Dim s As Size = Me.Size

        ' Create a memory image.

        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' Passing myGraphics gives the bitmap the screen's resolution. Its size comes from
        ' Me.Size, the outer form, while the copy below covers only the client area from the
        ' top-left corner, so the bitmap's right and bottom margin beyond the client size gets no
        ' pixels.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)

        ' Create a graphics object from the memory image.

        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        ' Get the device context from the graphics object.

        Dim dc1 As System.IntPtr = myGraphics.GetHdc

        ' Get the device context from the memory image.

        Dim dc2 As System.IntPtr = memoryGraphics.GetHdc

        ' Bitblt from the form's graphics to the memory image's graphics.

        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width,
        Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)

        ' Release the device context from the graphics object.

        myGraphics.ReleaseHdc(dc1)

        ' Release the device context from the memory image.

        memoryGraphics.ReleaseHdc(dc2)
        ' Each GetHdc is matched by its ReleaseHdc before the Graphics objects are disposed.
        ' memoryImage itself is kept, because PrintPage reads it later.
        memoryGraphics.Dispose()
        myGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Print button: sets up the dialog, takes the capture, asks the user and prints only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        ' AllowSomePages enables the page-range choice in the dialog. PrintPage draws one image
        ' and never sets HasMorePages, so one page is printed.
        PrintDialog1.AllowSomePages = True

        PrintDialog1.ShowHelp = True

        ' Linking the document makes the printer and options chosen in the dialog apply to
        ' PrintDocument1's printer settings when Print runs.
        PrintDialog1.Document = PrintDocument1

        Call CaptureScreen()
        Dim result As DialogResult = PrintDialog1.ShowDialog()

        ' The capture ran before the print dialog opened, so the dialog is not part of the
        ' copied screen. It also ran when printing is cancelled.
        ' Landscape is set on the document's default page settings before Print, so the page
        ' is laid out landscape.
        PrintDocument1.DefaultPageSettings.Landscape = True
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If

    End Sub
    ''' <summary>
    ''' Draws the most recent capture at the origin of the page's graphics. memoryImage is not
    ''' Nothing here, because PictureBox4_Click calls CaptureScreen before Print.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        e.Graphics.DrawImage(memoryImage, 0, 0)

    End Sub
    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Image = My.Resources.Imprimer_clique
    End Sub
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = My.Resources.Imprimer
    End Sub

    ''' <summary>
    ''' Help picture hover pair. No click handler for it appears in this part of the class.
    ''' </summary>
    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Aide_sur_la_page_clique
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Aide_sur_la_page
    End Sub

#Region "Bouton Remise à zéro"

    ''' <summary>
    ''' Clears the study. It calls effacerButtons_10 and effacertableau, hides LBL_recalc and sets
    ''' Fdc to False, which locks the calculation sheet. The row-2 controls are then made visible,
    ''' and the component count further down is set back to two.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        effacerButtons_10()
        effacertableau()
        LBL_recalc.Visible = False
        Fdc = False
        TB_typemat_2.Visible = True
        TB_typecomp_2.Visible = True
        TB_lambda_2.Visible = True
        LB_lambdaunit_2.Visible = True
        LB_lambda_2.Visible = True
        TB_Rcomp_2.Visible = True
        Button_2.Visible = True

        ' Setting Text does not raise Validated, so the emptied thickness and conductivity boxes
        ' are not checked and no message appears. The Rcomp boxes do raise TextChanged, which
        ' leaves an empty text as it is.
        TB_typemat_1.Text = ""
        TB_typecomp_1.Text = ""
        TB_ep_1.Text = ""
        TB_lambda_1.Text = ""
        TB_Rcomp_1.Text = ""

        TB_typemat_2.Text = ""
        TB_typecomp_2.Text = ""
        TB_ep_2.Text = ""
        TB_lambda_2.Text = ""
        TB_Rcomp_2.Text = ""

        TB_typemat_3.Text = ""
        TB_typecomp_3.Text = ""
        TB_ep_3.Text = ""
        TB_lambda_3.Text = ""
        TB_Rcomp_3.Text = ""

        TB_typemat_4.Text = ""
        TB_typecomp_4.Text = ""
        TB_ep_4.Text = ""
        TB_lambda_4.Text = ""
        TB_Rcomp_4.Text = ""

        TB_typemat_5.Text = ""
        TB_typecomp_5.Text = ""
        TB_ep_5.Text = ""
        TB_lambda_5.Text = ""
        TB_Rcomp_5.Text = ""

        TB_typemat_6.Text = ""
        TB_typecomp_6.Text = ""
        TB_ep_6.Text = ""
        TB_lambda_6.Text = ""
        TB_Rcomp_6.Text = ""

        TB_typemat_7.Text = ""
        TB_typecomp_7.Text = ""
        TB_ep_7.Text = ""
        TB_lambda_7.Text = ""
        TB_Rcomp_7.Text = ""

        TB_typemat_8.Text = ""
        TB_typecomp_8.Text = ""
        TB_ep_8.Text = ""
        TB_lambda_8.Text = ""
        TB_Rcomp_8.Text = ""

        ' For row 9 only the type, component type and conductivity boxes are emptied.
        TB_typemat_9.Text = ""
        TB_typecomp_9.Text = ""
        TB_lambda_9.Text = ""


        CB_nombre_comp.Text = "_ 2 composants _"
        ' These three fields start again at "0", while the two result boxes below are emptied.
        TB_Emur.Text = "0"
        TB_Box1.Text = "0"
        TB_Box2.Text = "0"
        TB_ResultatEp.Text = ""
        TB_ResultatU.Text = ""


        ' The PB_1 to PB_9 pictures are all hidden.
        PB_1.Visible = False
        PB_2.Visible = False
        PB_3.Visible = False
        PB_4.Visible = False
        PB_5.Visible = False
        PB_6.Visible = False
        PB_7.Visible = False
        PB_8.Visible = False
        PB_9.Visible = False
    End Sub
    ''' <summary>
    ''' Reset picture hover pair.
    ''' </summary>
    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Image = My.Resources.Remise_à_zéro_clique
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = My.Resources.Remise_à_zéro
    End Sub
#End Region

    ''' <summary>
    ''' Calculation-sheet picture hover pair. The image changes even when Fdc is False and a click
    ''' would only show the message.
    ''' </summary>
    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources.Feuille_de_calcul_clique
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.Feuille_de_calcul
    End Sub

    ''' <summary>
    ''' FAQ picture hover pair.
    ''' </summary>
    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.FAQ_clique
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.FAQ
    End Sub

    ''' <summary>
    ''' Library picture hover pair, for the picture whose click opens DepBibli_Plancher as a modal
    ''' dialog.
    ''' </summary>
    Private Sub PictureBox9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Image = My.Resources.Bibliothèque_clique
    End Sub
    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        PictureBox9.Image = My.Resources.Bibliothèque
    End Sub

#End Region

End Class
