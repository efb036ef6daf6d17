' Draws a to-scale cross-section of a floor build-up on the form. aff_schéma reads up to eight
' layer thicknesses from text boxes and stacks picture boxes PB_1 to PB_9 upward from a baseline
' at y = 480, at 5 pixels per thickness unit. It then hides the unused boxes and calls one
' image-picking method per shown layer, and each choix_image method makes its box visible and
' picks a resource bitmap from the layer's type text. effschéma undoes the drawing by hiding the
' boxes and showing LBL_recalc, so the sketch reappears only when aff_schéma runs again.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box's top is 480 minus five times the summed thicknesses of itself and every layer
    ''' below it, so consecutive boxes touch without gaps. With N components only Ep1 to Ep(N-1) are
    ''' used; the Nth box is always a 30-pixel block starting at y = 480, so the sketch reaches down
    ''' to y = 510.
    ''' </summary>
    Public Function aff_schéma()

        ' Val reads the leading numeric part of the text and yields 0 for blank or non-numeric
        ' entries, so a missing thickness gives a zero-height box instead of an error. All eight
        ' values are read even when fewer layers are drawn.
        Dim Ep1 As Double = Val(Me.TB_ep_1.Text)
        Dim Ep2 As Double = Val(Me.TB_ep_2.Text)
        Dim Ep3 As Double = Val(Me.TB_ep_3.Text)
        Dim Ep4 As Double = Val(Me.TB_ep_4.Text)
        Dim Ep5 As Double = Val(Me.TB_ep_5.Text)
        Dim Ep6 As Double = Val(Me.TB_ep_6.Text)
        Dim Ep7 As Double = Val(Me.TB_ep_7.Text)
        Dim Ep8 As Double = Val(Me.TB_ep_8.Text)

        ' The exact combo text selects the layout; if it matches none of the eight strings tested,
        ' no box is moved, hidden or given an image.
        If Me.CB_nombre_comp.Text = "_ 2 composants _" Then
            ' Worked case: Ep1 = 4 gives a 20-pixel layer with its top at 460, so it ends exactly
            ' at 480 where the fixed bottom block starts. The Double coordinates become whole
            ' pixels when the Point and Size are built.
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480)
            Me.PB_2.Size = New Size(314, 30)
            ' Boxes beyond the chosen count are hidden so that leftovers from an earlier, larger
            ' layout disappear.
            Me.PB_3.Visible = False
            Me.PB_4.Visible = False
            Me.PB_5.Visible = False
            Me.PB_6.Visible = False
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            ' choix_image1 and choix_image2 also set their box visible, which brings back layers
            ' hidden earlier by effschéma.
            choix_image1()
            choix_image2()
        ElseIf Me.CB_nombre_comp.Text = "_ 3 composants _" Then
            ' With Ep1 = 4 and Ep2 = 6, PB_2 gets top 480 - 30 = 450 and height 30. PB_1 gets top
            ' 480 - 20 - 30 = 430 and height 20, ending at 450 where PB_2 begins. PB_3 then sits
            ' at 480 with its fixed 30 pixels.
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480)
            Me.PB_3.Size = New Size(314, 30)
            Me.PB_4.Visible = False
            Me.PB_5.Visible = False
            Me.PB_6.Visible = False
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
        ElseIf Me.CB_nombre_comp.Text = "_ 4 composants _" Then
            ' Each added component pushes every upper box higher by the thickness of the new layer
            ' below it, while the bottom box stays fixed at 480.
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480)
            Me.PB_4.Size = New Size(314, 30)
            Me.PB_5.Visible = False
            Me.PB_6.Visible = False
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
        ElseIf Me.CB_nombre_comp.Text = "_ 5 composants _" Then
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5 - Ep4 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480 - Ep4 * 5)
            Me.PB_4.Size = New Size(314, Ep4 * 5)
            Me.PB_5.Location = New Point(950, 480)
            Me.PB_5.Size = New Size(314, 30)
            Me.PB_6.Visible = False
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
        ElseIf Me.CB_nombre_comp.Text = "_ 6 composants _" Then
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480 - Ep4 * 5 - Ep5 * 5)
            Me.PB_4.Size = New Size(314, Ep4 * 5)
            Me.PB_5.Location = New Point(950, 480 - Ep5 * 5)
            Me.PB_5.Size = New Size(314, Ep5 * 5)
            Me.PB_6.Location = New Point(950, 480)
            Me.PB_6.Size = New Size(314, 30)
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
        ElseIf Me.CB_nombre_comp.Text = "_ 7 composants _" Then
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5)
            Me.PB_4.Size = New Size(314, Ep4 * 5)
            Me.PB_5.Location = New Point(950, 480 - Ep5 * 5 - Ep6 * 5)
            Me.PB_5.Size = New Size(314, Ep5 * 5)
            Me.PB_6.Location = New Point(950, 480 - Ep6 * 5)
            Me.PB_6.Size = New Size(314, Ep6 * 5)
            Me.PB_7.Location = New Point(950, 480)
            Me.PB_7.Size = New Size(314, 30)
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
            choix_image7()
        ElseIf Me.CB_nombre_comp.Text = "_ 8 composants _" Then
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5)
            Me.PB_4.Size = New Size(314, Ep4 * 5)
            Me.PB_5.Location = New Point(950, 480 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5)
            Me.PB_5.Size = New Size(314, Ep5 * 5)
            Me.PB_6.Location = New Point(950, 480 - Ep6 * 5 - Ep7 * 5)
            Me.PB_6.Size = New Size(314, Ep6 * 5)
            Me.PB_7.Location = New Point(950, 480 - Ep7 * 5)
            Me.PB_7.Size = New Size(314, Ep7 * 5)
            Me.PB_8.Location = New Point(950, 480)
            Me.PB_8.Size = New Size(314, 30)
            Me.PB_9.Visible = False
            choix_image1()
            choix_image2()
            choix_image3()
            choix_image4()
            choix_image5()
            choix_image6()
            choix_image7()
            choix_image8()
        ElseIf Me.CB_nombre_comp.Text = "_ 9 composants _" Then
            ' In the largest case all eight thickness fields are used and PB_9 becomes the fixed
            ' base block, so no box is hidden.
            Me.PB_1.Location = New Point(950, 480 - Ep1 * 5 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_1.Size = New Size(314, Ep1 * 5)
            Me.PB_2.Location = New Point(950, 480 - Ep2 * 5 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_2.Size = New Size(314, Ep2 * 5)
            Me.PB_3.Location = New Point(950, 480 - Ep3 * 5 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_3.Size = New Size(314, Ep3 * 5)
            Me.PB_4.Location = New Point(950, 480 - Ep4 * 5 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_4.Size = New Size(314, Ep4 * 5)
            Me.PB_5.Location = New Point(950, 480 - Ep5 * 5 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_5.Size = New Size(314, Ep5 * 5)
            Me.PB_6.Location = New Point(950, 480 - Ep6 * 5 - Ep7 * 5 - Ep8 * 5)
            Me.PB_6.Size = New Size(314, Ep6 * 5)
            Me.PB_7.Location = New Point(950, 480 - Ep7 * 5 - Ep8 * 5)
            Me.PB_7.Size = New Size(314, Ep7 * 5)
            Me.PB_8.Location = New Point(950, 480 - Ep8 * 5)
            Me.PB_8.Size = New Size(314, Ep8 * 5)
            Me.PB_9.Location = New Point(950, 480)
            Me.PB_9.Size = New Size(314, 30)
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

        ' The function returns Nothing and is used only for its effect on the controls.
        Return Nothing
    End Function

    ''' <summary>
    ''' PB_1's visibility serves as the sign that a sketch is on screen; only then are all nine
    ''' boxes hidden and LBL_recalc shown to prompt a new calculation.
    ''' </summary>
    Public Function effschéma()
        If Me.PB_1.Visible = True Then
            Me.PB_1.Visible = False
            Me.PB_2.Visible = False
            Me.PB_3.Visible = False
            Me.PB_4.Visible = False
            Me.PB_5.Visible = False
            Me.PB_6.Visible = False
            Me.PB_7.Visible = False
            Me.PB_8.Visible = False
            Me.PB_9.Visible = False
            Me.LBL_recalc.Visible = True
        End If
        ' Fdc is cleared on every call, even when no sketch was visible.
        Fdc = False
        Return Nothing
    End Function

    ''' <summary>
    ''' Makes PB_1 visible and maps TB_typecomp_1's text to a resource image by whole-string
    ''' equality, so spelling, accents and spacing must match exactly. Unknown or empty text falls
    ''' back to pla_défaut_1.
    ''' </summary>
    Public Function choix_image1()
        Me.PB_1.Visible = True
        If Me.TB_typecomp_1.Text = "dalle" Then
            Me.PB_1.Image = My.Resources.pla_dalle
        ElseIf Me.TB_typecomp_1.Text = "chape" Then
            Me.PB_1.Image = My.Resources.plancher_chape
        ElseIf Me.TB_typecomp_1.Text = "sable" Then
            Me.PB_1.Image = My.Resources.plancher_sable
        ElseIf Me.TB_typecomp_1.Text = "argile" Then
            Me.PB_1.Image = My.Resources.plancher_argile
        ElseIf Me.TB_typecomp_1.Text = "roche" Then
            Me.PB_1.Image = My.Resources.plancher_roche
        ElseIf Me.TB_typecomp_1.Text = "polyuréthane" Then
            Me.PB_1.Image = My.Resources.plancher_polyuréthane
        ElseIf Me.TB_typecomp_1.Text = "polystyrène" Then
            Me.PB_1.Image = My.Resources.plancher_polystyrène
        ElseIf Me.TB_typecomp_1.Text = "caoutchouc" Then
            Me.PB_1.Image = My.Resources.plancher_Caoutchouc
        ElseIf Me.TB_typecomp_1.Text = "laine minérale" Then
            ' Mineral wool uses the generic pla_isolant image rather than a plancher_ image.
            Me.PB_1.Image = My.Resources.pla_isolant
        ElseIf Me.TB_typecomp_1.Text = "fibre de bois" Then
            Me.PB_1.Image = My.Resources.plancher_fibre_de_bois
        ElseIf Me.TB_typecomp_1.Text = "enduit" Then
            Me.PB_1.Image = My.Resources.pla_enduit
        ElseIf Me.TB_typecomp_1.Text = "enduit2" Then
            ' "enduit2" is matched as its own value, separate from "enduit", and gets a different
            ' image.
            Me.PB_1.Image = My.Resources.pla_enduit2
        ElseIf Me.TB_typecomp_1.Text = "bois" Then
            Me.PB_1.Image = My.Resources.pla_bois
        ElseIf Me.TB_typecomp_1.Text = "tapis" Then
            Me.PB_1.Image = My.Resources.plancher_tapis
        ElseIf Me.TB_typecomp_1.Text = "plâtre" Then
            Me.PB_1.Image = My.Resources.pla_platre
        ElseIf Me.TB_typecomp_1.Text = "Membrane d'étanchéïté" Then
            Me.PB_1.Image = My.Resources.plancher_polyuréthane
        Else
            Me.PB_1.Image = My.Resources.pla_défaut_1
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Applies the same mapping to TB_typecomp_2 and PB_2. The fallback is pla_défaut_2, so the
    ''' first two layers get different default images when their type is unrecognised.
    ''' </summary>
    Public Function choix_image2()
        Me.PB_2.Visible = True
        If Me.TB_typecomp_2.Text = "dalle" Then
            Me.PB_2.Image = My.Resources.pla_dalle
        ElseIf Me.TB_typecomp_2.Text = "chape" Then
            Me.PB_2.Image = My.Resources.plancher_chape
        ElseIf Me.TB_typecomp_2.Text = "sable" Then
            Me.PB_2.Image = My.Resources.plancher_sable
        ElseIf Me.TB_typecomp_2.Text = "argile" Then
            Me.PB_2.Image = My.Resources.plancher_argile
        ElseIf Me.TB_typecomp_2.Text = "roche" Then
            Me.PB_2.Image = My.Resources.plancher_roche
        ElseIf Me.TB_typecomp_2.Text = "polyuréthane" Then
            Me.PB_2.Image = My.Resources.plancher_polyuréthane
        ElseIf Me.TB_typecomp_2.Text = "polystyrène" Then
            Me.PB_2.Image = My.Resources.plancher_polystyrène
        ElseIf Me.TB_typecomp_2.Text = "caoutchouc" Then
            Me.PB_2.Image = My.Resources.plancher_Caoutchouc
        ElseIf Me.TB_typecomp_2.Text = "laine minérale" Then
            Me.PB_2.Image = My.Resources.pla_isolant
        ElseIf Me.TB_typecomp_2.Text = "fibre de bois" Then
            Me.PB_2.Image = My.Resources.plancher_fibre_de_bois
        ElseIf Me.TB_typecomp_2.Text = "enduit" Then
            Me.PB_2.Image = My.Resources.pla_enduit
        ElseIf Me.TB_typecomp_2.Text = "enduit2" Then
            Me.PB_2.Image = My.Resources.pla_enduit2
        ElseIf Me.TB_typecomp_2.Text = "bois" Then
            Me.PB_2.Image = My.Resources.pla_bois
        ElseIf Me.TB_typecomp_2.Text = "tapis" Then
            Me.PB_2.Image = My.Resources.plancher_tapis
        ElseIf Me.TB_typecomp_2.Text = "plâtre" Then
            Me.PB_2.Image = My.Resources.pla_platre
        ElseIf Me.TB_typecomp_2.Text = "Membrane d'étanchéïté" Then
            ' As for layer 1, the membrane shares the polyurethane image.
            Me.PB_2.Image = My.Resources.plancher_polyuréthane
        Else
            Me.PB_2.Image = My.Resources.pla_défaut_2
        End If
        Return Nothing
    End Function

End Class
