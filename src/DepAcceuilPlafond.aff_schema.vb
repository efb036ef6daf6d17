' Draws a cross-section schematic of a layered assembly by stacking up to nine picture boxes
' vertically, one per layer, each 314 pixels wide at x = 950 and 5 pixels tall per unit of the
' thickness typed in its matching text box. aff_schéma reads the thicknesses, branches on the
' layer count chosen in CB_nombre_comp, places and sizes the boxes, hides the unused ones, then
' calls choix_imageN for each used slot. Each choix_imageN makes its box visible and picks an
' image from the layer type text. effschéma hides the whole schematic, shows LBL_recalc and clears
' the shared Fdc flag.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    Public Function aff_schéma()

        ' Val reads only the leading numeric part of the text and returns 0 when there is none, so
        ' an empty or non-numeric thickness gives a zero-height layer. Val also accepts only a
        ' period as the decimal separator, so "12,5" is read as 12.
        Dim epp1 As Double = Val(TB_ep_1.Text)
        Dim epp2 As Double = Val(TB_ep_2.Text)
        Dim epp3 As Double = Val(TB_ep_3.Text)
        Dim epp4 As Double = Val(TB_ep_4.Text)
        Dim epp5 As Double = Val(TB_ep_5.Text)
        Dim epp6 As Double = Val(TB_ep_6.Text)
        Dim epp7 As Double = Val(TB_ep_7.Text)
        Dim epp8 As Double = Val(TB_ep_8.Text)
        Dim epp9 As Double = Val(TB_ep_9.Text)

        ' The branch is chosen by exact string equality with the combo text. Any other text
        ' matches no branch and leaves every box as it was.
        If CB_nombre_comp.Text = "_ 1 composant _" Then

            ' With one layer the box's top edge sits at y = 450, the same anchor the bottom layer
            ' uses in every other branch.
            PB_1.Location = New Point(950, 450)
            ' Height is thickness times 5, so a thickness of 20 gives a 100-pixel box. The Double
            ' is converted to Integer implicitly when the Size is built.
            PB_1.Size = New Size(314, epp1 * 5)

            ' Boxes beyond the chosen count are hidden so that layers left over from an earlier,
            ' larger count no longer show.
            PB_2.Visible = False
            PB_3.Visible = False
            PB_4.Visible = False
            PB_5.Visible = False
            PB_6.Visible = False
            PB_7.Visible = False
            PB_8.Visible = False
            PB_9.Visible = False

            ' choix_image calls come after placement, and each one sets its box Visible again, so
            ' boxes hidden by effschéma reappear here.
            choix_image1()

        ElseIf CB_nombre_comp.Text = "_ 2 composants _" Then

            ' Layer 1 is drawn above layer 2. Its top is moved up by its own height so that its
            ' bottom edge meets layer 2's top at y = 450.
            PB_1.Location = New Point(950, 450 - epp1 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450)
            PB_2.Size = New Size(314, epp2 * 5)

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

            ' Each box's top is 450 minus its own height and the heights of every layer between it
            ' and the last. The last layer's height is never subtracted, because that layer hangs
            ' below 450. For example, thicknesses 10, 20 and 4 give PB_3 at y = 450 (height 20),
            ' PB_2 at 350 (height 100) and PB_1 at 300 (height 50).
            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450)
            PB_3.Size = New Size(314, epp3 * 5)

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

            ' The four-layer case follows the same rule. Adding a layer adds one more term to
            ' every earlier box's offset, and the new last box takes y = 450.
            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450)
            PB_4.Size = New Size(314, epp4 * 5)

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

            ' The offset sums grow by one term per earlier layer. Changing the 5-pixel scale means
            ' changing it in every Location and Size line of every branch so the layers stay
            ' flush.
            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5 - epp4 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5 - epp4 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5 - epp4 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450 - epp4 * 5)
            PB_4.Size = New Size(314, epp4 * 5)

            PB_5.Location = New Point(950, 450)
            PB_5.Size = New Size(314, epp5 * 5)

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

            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5 - epp4 * 5 - epp5 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450 - epp4 * 5 - epp5 * 5)
            PB_4.Size = New Size(314, epp4 * 5)

            PB_5.Location = New Point(950, 450 - epp5 * 5)
            PB_5.Size = New Size(314, epp5 * 5)

            PB_6.Location = New Point(950, 450)
            PB_6.Size = New Size(314, epp6 * 5)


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

            ' For seven layers, PB_1's top is 450 minus the summed heights of layers 1 to 6.
            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450 - epp4 * 5 - epp5 * 5 - epp6 * 5)
            PB_4.Size = New Size(314, epp4 * 5)

            PB_5.Location = New Point(950, 450 - epp5 * 5 - epp6 * 5)
            PB_5.Size = New Size(314, epp5 * 5)

            PB_6.Location = New Point(950, 450 - epp6 * 5)
            PB_6.Size = New Size(314, epp6 * 5)

            PB_7.Location = New Point(950, 450)
            PB_7.Size = New Size(314, epp7 * 5)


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

            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5)
            PB_4.Size = New Size(314, epp4 * 5)

            PB_5.Location = New Point(950, 450 - epp5 * 5 - epp6 * 5 - epp7 * 5)
            PB_5.Size = New Size(314, epp5 * 5)

            PB_6.Location = New Point(950, 450 - epp6 * 5 - epp7 * 5)
            PB_6.Size = New Size(314, epp6 * 5)

            PB_7.Location = New Point(950, 450 - epp7 * 5)
            PB_7.Size = New Size(314, epp7 * 5)

            PB_8.Location = New Point(950, 450)
            PB_8.Size = New Size(314, epp8 * 5)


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

            ' With nine layers every box is used, so no box is hidden. PB_1's offset sums the
            ' heights of layers 1 to 8.
            PB_1.Location = New Point(950, 450 - epp1 * 5 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_1.Size = New Size(314, epp1 * 5)

            PB_2.Location = New Point(950, 450 - epp2 * 5 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_2.Size = New Size(314, epp2 * 5)

            PB_3.Location = New Point(950, 450 - epp3 * 5 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_3.Size = New Size(314, epp3 * 5)

            PB_4.Location = New Point(950, 450 - epp4 * 5 - epp5 * 5 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_4.Size = New Size(314, epp4 * 5)

            PB_5.Location = New Point(950, 450 - epp5 * 5 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_5.Size = New Size(314, epp5 * 5)

            PB_6.Location = New Point(950, 450 - epp6 * 5 - epp7 * 5 - epp8 * 5)
            PB_6.Size = New Size(314, epp6 * 5)

            PB_7.Location = New Point(950, 450 - epp7 * 5 - epp8 * 5)
            PB_7.Size = New Size(314, epp7 * 5)

            PB_8.Location = New Point(950, 450 - epp8 * 5)
            PB_8.Size = New Size(314, epp8 * 5)

            PB_9.Location = New Point(950, 450)
            PB_9.Size = New Size(314, epp9 * 5)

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
    End Function

    ''' <summary>
    ''' Clears the displayed schematic and shows LBL_recalc when a schematic was visible.
    ''' </summary>
    Public Function effschéma()

        ' Only PB_1's visibility is tested, because every branch of aff_schéma shows PB_1 through
        ' choix_image1. A visible PB_1 therefore means a schematic is on screen.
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

            ' The label is shown only when a schematic was actually hidden, not when none had been
            ' drawn.
            LBL_recalc.Visible = True

        End If
        ' Fdc is cleared on every call, whether or not anything was hidden.
        Me.Fdc = False

    End Function

    ''' <summary>
    ''' Shows PB_1 and picks its image from TB_typecomp_1. The comparisons are exact and
    ''' case-sensitive, so "Bois" or text with extra spaces falls through to the default image.
    ''' </summary>
    Public Function choix_image1()

        PB_1.Visible = True
        If TB_typecomp_1.Text = "bois" Then
            PB_1.Image = My.Resources.Resources.pla_bois
        ElseIf TB_typecomp_1.Text = "dalle" Then
            PB_1.Image = My.Resources.Resources.pla_dalle
        ElseIf TB_typecomp_1.Text = "enduit" Then
            PB_1.Image = My.Resources.Resources.pla_enduit
        ElseIf TB_typecomp_1.Text = "enduit2" Then
            PB_1.Image = My.Resources.Resources.pla_enduit2
        ElseIf TB_typecomp_1.Text = "isolant" Then
            PB_1.Image = My.Resources.Resources.pla_isolant
        ElseIf TB_typecomp_1.Text = "Lame d'air" Then
            PB_1.Image = My.Resources.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_1.Text = "plâtre" Then
            PB_1.Image = My.Resources.Resources.pla_platre
        ElseIf TB_typecomp_1.Text = "Membrane d'étanchéïté" Then
            ' This layer type is mapped to the resource named plancher_polyuréthane rather than to
            ' a pla_ resource.
            PB_1.Image = My.Resources.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_1.Text = "tuile" Then
            PB_1.Image = My.Resources.Resources.plafond_tuile
        ElseIf TB_typecomp_1.Text = "ardoise" Then
            PB_1.Image = My.Resources.Resources.plafond_ardoise
        Else
            ' Unrecognised or empty type text gets a slot-specific default image, pla_défaut_1,
            ' instead of leaving the previous image in place.
            PB_1.Image = My.Resources.Resources.pla_défaut_1
        End If

    End Function

    ''' <summary>
    ''' Same mapping as choix_image1, applied to PB_2 and TB_typecomp_2. Only the fallback image
    ''' differs.
    ''' </summary>
    Public Function choix_image2()
        PB_2.Visible = True
        If TB_typecomp_2.Text = "bois" Then
            PB_2.Image = My.Resources.Resources.pla_bois
        ElseIf TB_typecomp_2.Text = "dalle" Then
            PB_2.Image = My.Resources.Resources.pla_dalle
        ElseIf TB_typecomp_2.Text = "enduit" Then
            PB_2.Image = My.Resources.Resources.pla_enduit
        ElseIf TB_typecomp_2.Text = "enduit2" Then
            PB_2.Image = My.Resources.Resources.pla_enduit2
        ElseIf TB_typecomp_2.Text = "isolant" Then
            PB_2.Image = My.Resources.Resources.pla_isolant
        ElseIf TB_typecomp_2.Text = "Lame d'air" Then
            PB_2.Image = My.Resources.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_2.Text = "plâtre" Then
            PB_2.Image = My.Resources.Resources.pla_platre
        ElseIf TB_typecomp_2.Text = "Membrane d'étanchéïté" Then
            PB_2.Image = My.Resources.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_2.Text = "tuile" Then
            PB_2.Image = My.Resources.Resources.plafond_tuile
        ElseIf TB_typecomp_2.Text = "ardoise" Then
            PB_2.Image = My.Resources.Resources.plafond_ardoise
        Else
            ' The fallback for slot 2 is pla_défaut_2, so each slot keeps its own default picture.
            PB_2.Image = My.Resources.Resources.pla_défaut_2
        End If

    End Function

    ''' <summary>
    ''' Same mapping as choix_image1, applied to PB_3 and TB_typecomp_3.
    ''' </summary>
    Public Function choix_image3()
        PB_3.Visible = True
        If TB_typecomp_3.Text = "bois" Then
            PB_3.Image = My.Resources.Resources.pla_bois
        ElseIf TB_typecomp_3.Text = "dalle" Then
            PB_3.Image = My.Resources.Resources.pla_dalle
        ElseIf TB_typecomp_3.Text = "enduit" Then
            PB_3.Image = My.Resources.Resources.pla_enduit
        ElseIf TB_typecomp_3.Text = "enduit2" Then
            PB_3.Image = My.Resources.Resources.pla_enduit2
        ElseIf TB_typecomp_3.Text = "isolant" Then
            PB_3.Image = My.Resources.Resources.pla_isolant
        ElseIf TB_typecomp_3.Text = "Lame d'air" Then
            PB_3.Image = My.Resources.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_3.Text = "plâtre" Then
            PB_3.Image = My.Resources.Resources.pla_platre
        ElseIf TB_typecomp_3.Text = "Membrane d'étanchéïté" Then
            PB_3.Image = My.Resources.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_3.Text = "tuile" Then
            PB_3.Image = My.Resources.Resources.plafond_tuile
        ElseIf TB_typecomp_3.Text = "ardoise" Then
            PB_3.Image = My.Resources.Resources.plafond_ardoise
        Else
            ' The fallback for slot 3 is pla_défaut_3.
            PB_3.Image = My.Resources.Resources.pla_défaut_3
        End If

    End Function

End Class
