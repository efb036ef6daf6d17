' Draws a wall cross-section on the form as up to nine picture boxes placed side by side, one per
' layer, and can also erase it. aff_schéma reads each layer's thickness from its text box and
' reads the layer count from the count combo box. It places the boxes left to right from x=900,
' y=250, each five pixels wide per unit of thickness and 314 pixels high, and hides the unused
' slots. It then calls the choix_image routine for each used slot, which makes that box visible
' and picks its texture from the layer's type text. effschéma hides every box, shows the
' recalculation label and clears Fdc, so the drawing has to be rebuilt with aff_schéma afterwards.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole drawing from the current text box values, so call it again whenever a
    ''' thickness, a type or the count changes. It returns Nothing and has no other result than the
    ''' changes to the controls.
    ''' </summary>
    Public Function aff_schéma()

        ' Val reads only the leading number of the text. Text such as "12,5" gives 12 because the
        ' comma stops the parse, and text with no leading number gives 0, which makes that layer's
        ' box zero pixels wide. All nine thicknesses are read even when fewer layers are used.
        Dim Ep_1 As Double = Val(TB_ep_1.Text)
        Dim Ep_2 As Double = Val(TB_ep_2.Text)
        Dim Ep_3 As Double = Val(TB_ep_3.Text)
        Dim Ep_4 As Double = Val(TB_ep_4.Text)
        Dim Ep_5 As Double = Val(TB_ep_5.Text)
        Dim Ep_6 As Double = Val(TB_ep_6.Text)
        Dim Ep_7 As Double = Val(TB_ep_7.Text)
        Dim Ep_8 As Double = Val(TB_ep_8.Text)
        Dim Ep_9 As Double = Val(TB_ep_9.Text)

        ' The count text must match one of the nine labels exactly, underscores and spaces
        ' included. If it matches none of them, no branch runs and the boxes keep their previous
        ' layout and visibility.
        If CB_nombre_comp.Text = "_ 1 composant _" Then

            ' Every branch anchors the first layer at the same origin. The width is the thickness
            ' times five, and the Double product is converted to an Integer pixel count when the
            ' Size is built.
            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            ' Boxes beyond the chosen count are hidden explicitly because an earlier call with a
            ' larger count may have left them visible.
            PB_2.Visible = False
            PB_3.Visible = False
            PB_4.Visible = False
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            ' The images are chosen after the layout is set. The choix_image routines are the only
            ' place in this drawing path that sets a box to visible.
            choix_image1()

        ElseIf CB_nombre_comp.Text = "_ 2 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            ' Each box starts where the previous one ends. For example, with Ep_1 = 20 and Ep_2 =
            ' 30, PB_1 spans x 900 to 1000 and PB_2 starts at 1000 with width 150.
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Visible = False
            PB_4.Visible = False
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False


            choix_image1()
            choix_image2()

        ElseIf CB_nombre_comp.Text = "_ 3 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            ' Running sum of the earlier widths. Continuing the example with Ep_3 = 10, PB_3
            ' starts at 900 + 100 + 150 = 1150 and is 50 pixels wide.
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Visible = False
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()

        ElseIf CB_nombre_comp.Text = "_ 4 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()

        ElseIf CB_nombre_comp.Text = "_ 5 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            ' The offset for slot N is 900 plus five times the sum of the thicknesses of slots 1
            ' to N−1. The same pattern repeats in every later branch.
            PB_5.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5), 250)
            PB_5.Size = New System.Drawing.Size((Ep_5 * 5), 314)
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()

        ElseIf CB_nombre_comp.Text = "_ 6 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            PB_5.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5), 250)
            PB_5.Size = New System.Drawing.Size((Ep_5 * 5), 314)
            PB_6.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5), 250)
            PB_6.Size = New System.Drawing.Size((Ep_6 * 5), 314)
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()

        ElseIf CB_nombre_comp.Text = "_ 7 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            PB_5.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5), 250)
            PB_5.Size = New System.Drawing.Size((Ep_5 * 5), 314)
            PB_6.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5), 250)
            PB_6.Size = New System.Drawing.Size((Ep_6 * 5), 314)
            PB_7.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5), 250)
            PB_7.Size = New System.Drawing.Size((Ep_7 * 5), 314)
            PB_8.Visible = False
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
            choix_image7()

        ElseIf CB_nombre_comp.Text = "_ 8 composants _" Then

            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            PB_5.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5), 250)
            PB_5.Size = New System.Drawing.Size((Ep_5 * 5), 314)
            PB_6.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5), 250)
            PB_6.Size = New System.Drawing.Size((Ep_6 * 5), 314)
            PB_7.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5), 250)
            PB_7.Size = New System.Drawing.Size((Ep_7 * 5), 314)
            PB_8.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5) + (Ep_7 * 5), 250)
            PB_8.Size = New System.Drawing.Size((Ep_8 * 5), 314)
            PB_9.Visible = False

            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
            choix_image7()
            choix_image8()

        ElseIf CB_nombre_comp.Text = "_ 9 composants _" Then

            ' With all nine slots in use there is no box left to hide, so this branch skips
            ' straight to placing the boxes and choosing their images.
            PB_1.Location = New System.Drawing.Point(900, 250)
            PB_1.Size = New System.Drawing.Size((Ep_1 * 5), 314)
            PB_2.Location = New System.Drawing.Point(900 + (Ep_1 * 5), 250)
            PB_2.Size = New System.Drawing.Size((Ep_2 * 5), 314)
            PB_3.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5), 250)
            PB_3.Size = New System.Drawing.Size((Ep_3 * 5), 314)
            PB_4.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5), 250)
            PB_4.Size = New System.Drawing.Size((Ep_4 * 5), 314)
            PB_5.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5), 250)
            PB_5.Size = New System.Drawing.Size((Ep_5 * 5), 314)
            PB_6.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5), 250)
            PB_6.Size = New System.Drawing.Size((Ep_6 * 5), 314)
            PB_7.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5), 250)
            PB_7.Size = New System.Drawing.Size((Ep_7 * 5), 314)
            PB_8.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5) + (Ep_7 * 5), 250)
            PB_8.Size = New System.Drawing.Size((Ep_8 * 5), 314)
            ' The last box ends at 900 plus five times the total thickness, so a thick wall can
            ' extend past the right edge of the form.
            PB_9.Location = New System.Drawing.Point(900 + (Ep_1 * 5) + (Ep_2 * 5) + (Ep_3 * 5) + (Ep_4 * 5) + (Ep_5 * 5) + (Ep_6 * 5) + (Ep_7 * 5) + (Ep_8 * 5), 250)
            PB_9.Size = New System.Drawing.Size((Ep_9 * 5), 314)
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
            choix_image7()
            choix_image8()
            choix_image9()
        End If
        ' The function is declared without a return type, so it returns Object. It always returns
        ' Nothing.
        Return Nothing

    End Function

    ''' <summary>
    ''' Clears the drawing, so the display does not show layers that no longer match the inputs. It
    ''' returns Nothing.
    ''' </summary>
    Public Function effschéma()

        ' The hiding and the label only happen if the first box is showing. If the drawing is
        ' already hidden, only Fdc is reset.
        If PB_1.Visible = True Then
            PB_1.Visible = False
            PB_2.Visible = False
            PB_3.Visible = False
            PB_4.Visible = False
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False
            ' Shows the recalculation prompt in place of the erased drawing.
            LBL_recalc.Visible = True

        End If
        ' Fdc is reset on every call, whether or not anything was hidden.
        Fdc = False
        Return Nothing

    End Function

    ''' <summary>
    ''' Shows box 1 and sets its texture from the type text of layer 1. Slots 2 to 4 below follow
    ''' the same pattern and differ only in the controls they use and in the default image.
    ''' </summary>
    Public Function choix_image1()

        PB_1.Visible = True

        ' The type text is compared with = against fixed labels, including the accent in "plâtre"
        ' and the capital in "Lame d'air". A label that matches none of them, empty text included,
        ' falls to the Else branch.
        If TB_typecomp_1.Text = "bois" Then
            PB_1.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_1.Text = "brique" Then
            PB_1.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_1.Text = "enduit" Then
            PB_1.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_1.Text = "enduit2" Then
            PB_1.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_1.Text = "Lame d'air" Then
            PB_1.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_1.Text = "isolant" Then
            PB_1.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_1.Text = "parpaing" Then
            PB_1.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_1.Text = "plâtre" Then
            PB_1.Image = My.Resources.mur_platre
        Else : PB_1.Image = My.Resources.mur_défaut_1
        End If
        ' Returns Nothing, like the other routines here.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping as choix_image1, for box 2 and the type text of layer 2. An unrecognized type
    ''' gets mur_défaut_2 rather than the first slot's default, so each slot has its own fallback
    ''' image.
    ''' </summary>
    Public Function choix_image2()

        ' Visibility is set before the image is chosen, so the box shows even when the type is
        ' unrecognized.
        PB_2.Visible = True

        If TB_typecomp_2.Text = "bois" Then
            PB_2.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_2.Text = "brique" Then
            PB_2.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_2.Text = "enduit" Then
            PB_2.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_2.Text = "enduit2" Then
            PB_2.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_2.Text = "Lame d'air" Then
            PB_2.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_2.Text = "isolant" Then
            PB_2.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_2.Text = "parpaing" Then
            PB_2.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_2.Text = "plâtre" Then
            PB_2.Image = My.Resources.mur_platre
        Else : PB_2.Image = My.Resources.mur_défaut_2
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping for box 3 from the type text of layer 3, with mur_défaut_3 as the fallback.
    ''' </summary>
    Public Function choix_image3()

        ' aff_schéma calls this for counts of three or more. This line is what makes the third box
        ' reappear after an earlier call or effschéma hid it.
        PB_3.Visible = True

        If TB_typecomp_3.Text = "bois" Then
            PB_3.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_3.Text = "brique" Then
            PB_3.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_3.Text = "enduit" Then
            PB_3.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_3.Text = "enduit2" Then
            PB_3.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_3.Text = "Lame d'air" Then
            PB_3.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_3.Text = "isolant" Then
            PB_3.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_3.Text = "parpaing" Then
            PB_3.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_3.Text = "plâtre" Then
            PB_3.Image = My.Resources.mur_platre
        Else : PB_3.Image = My.Resources.mur_défaut_3
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping for box 4 from the type text of layer 4, with mur_défaut_4 as the fallback.
    ''' aff_schéma calls this for counts of four or more, after placing the box.
    ''' </summary>
    Public Function choix_image4()

        PB_4.Visible = True

        If TB_typecomp_4.Text = "bois" Then
            PB_4.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_4.Text = "brique" Then
            PB_4.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_4.Text = "enduit" Then
            PB_4.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_4.Text = "enduit2" Then
            PB_4.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_4.Text = "Lame d'air" Then
            PB_4.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_4.Text = "isolant" Then
            PB_4.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_4.Text = "parpaing" Then
            PB_4.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_4.Text = "plâtre" Then
            PB_4.Image = My.Resources.mur_platre
        Else : PB_4.Image = My.Resources.mur_défaut_4
        End If
        ' Returns Nothing, so callers get no value from any of the routines in this drawing path.
        Return Nothing
    End Function


End Class
