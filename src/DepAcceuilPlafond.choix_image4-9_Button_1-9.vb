' Maps the text in six text boxes (slots 4 to 9) to a fixed set of embedded resource images, and
' wires nine buttons that each put the form into the same six-choice state. Each choix_image
' function reads only its own TB_typecomp text box and writes only its own PB picture box. The six
' are therefore independent and can be called in any order or more than once. Each click handler
' first calls effacerButtons_10 and effschéma, then shows Button_19 to Button_24 with fixed
' captions, and shows BT_retour. It then records which of the nine buttons was pressed by setting
' exactly one of B1 to B9 to True and Dispo to False, and the handlers differ only in which flag
' they raise.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows PB_4, then picks its image by comparing the whole of TB_typecomp_4.Text with ten fixed
    ''' strings, tested from top to bottom so that the first equal string wins. Because each test
    ''' compares the entire text, "enduit2" fails the "enduit" test and reaches its own branch.
    ''' </summary>
    Function choix_image4()
        ' Visibility is set before any branch runs, so the box also appears when the text matches
        ' nothing and the fallback image is used.
        PB_4.Visible = True
        If TB_typecomp_4.Text = "bois" Then
            PB_4.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_4.Text = "dalle" Then
            PB_4.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_4.Text = "enduit" Then
            PB_4.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_4.Text = "enduit2" Then
            PB_4.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_4.Text = "isolant" Then
            PB_4.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_4.Text = "Lame d'air" Then
            PB_4.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_4.Text = "plâtre" Then
            PB_4.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_4.Text = "Membrane d'étanchéïté" Then
            ' The string "Membrane d'étanchéïté" is paired with the plancher_polyuréthane resource
            ' rather than a pla_ or plafond_ one. The text must match this exact accented
            ' spelling, so a spelling without the diaeresis falls through to the Else branch.
            PB_4.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_4.Text = "tuile" Then
            PB_4.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_4.Text = "ardoise" Then
            PB_4.Image = My.Resources.plafond_ardoise
        Else
            PB_4.Image = My.Resources.pla_défaut_4
        End If
        ' The function is declared without a return type and returns Nothing on every path. It is
        ' run only for its effect on PB_4, and callers get no usable value back.
        Return Nothing
    End Function
    ''' <summary>
    ''' Applies the same ten-way mapping as choix_image4 to TB_typecomp_5 and PB_5. For example, the
    ''' text "ardoise" sets plafond_ardoise and "bois" sets pla_bois.
    ''' </summary>
    Function choix_image5()
        PB_5.Visible = True
        If TB_typecomp_5.Text = "bois" Then
            PB_5.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_5.Text = "dalle" Then
            PB_5.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_5.Text = "enduit" Then
            PB_5.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_5.Text = "enduit2" Then
            PB_5.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_5.Text = "isolant" Then
            PB_5.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_5.Text = "Lame d'air" Then
            PB_5.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_5.Text = "plâtre" Then
            PB_5.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_5.Text = "Membrane d'étanchéïté" Then
            PB_5.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_5.Text = "tuile" Then
            PB_5.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_5.Text = "ardoise" Then
            PB_5.Image = My.Resources.plafond_ardoise
        Else
            ' This fallback is the only line that differs from the other slots: PB_5 gets
            ' pla_défaut_5.
            PB_5.Image = My.Resources.pla_défaut_5
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Applies the same mapping to slot 6, reading TB_typecomp_6, writing PB_6 and falling back to
    ''' pla_défaut_6. Any change to the list of accepted strings or their images has to be repeated
    ''' in all six functions, or the slots will disagree.
    ''' </summary>
    Function choix_image6()
        PB_6.Visible = True
        If TB_typecomp_6.Text = "bois" Then
            PB_6.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_6.Text = "dalle" Then
            PB_6.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_6.Text = "enduit" Then
            PB_6.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_6.Text = "enduit2" Then
            PB_6.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_6.Text = "isolant" Then
            PB_6.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_6.Text = "Lame d'air" Then
            PB_6.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_6.Text = "plâtre" Then
            PB_6.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_6.Text = "Membrane d'étanchéïté" Then
            PB_6.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_6.Text = "tuile" Then
            PB_6.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_6.Text = "ardoise" Then
            PB_6.Image = My.Resources.plafond_ardoise
        Else
            PB_6.Image = My.Resources.pla_défaut_6
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Slot 7 version: TB_typecomp_7 drives PB_7, with pla_défaut_7 for text that matches none of
    ''' the ten strings.
    ''' </summary>
    Function choix_image7()
        PB_7.Visible = True
        If TB_typecomp_7.Text = "bois" Then
            PB_7.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_7.Text = "dalle" Then
            PB_7.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_7.Text = "enduit" Then
            PB_7.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_7.Text = "enduit2" Then
            PB_7.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_7.Text = "isolant" Then
            PB_7.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_7.Text = "Lame d'air" Then
            PB_7.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_7.Text = "plâtre" Then
            PB_7.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_7.Text = "Membrane d'étanchéïté" Then
            PB_7.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_7.Text = "tuile" Then
            PB_7.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_7.Text = "ardoise" Then
            PB_7.Image = My.Resources.plafond_ardoise
        Else
            PB_7.Image = My.Resources.pla_défaut_7
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Slot 8 version: TB_typecomp_8 drives PB_8, with pla_défaut_8 as the fallback.
    ''' </summary>
    Function choix_image8()
        PB_8.Visible = True
        If TB_typecomp_8.Text = "bois" Then
            PB_8.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_8.Text = "dalle" Then
            PB_8.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_8.Text = "enduit" Then
            PB_8.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_8.Text = "enduit2" Then
            PB_8.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_8.Text = "isolant" Then
            PB_8.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_8.Text = "Lame d'air" Then
            PB_8.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_8.Text = "plâtre" Then
            PB_8.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_8.Text = "Membrane d'étanchéïté" Then
            PB_8.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_8.Text = "tuile" Then
            PB_8.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_8.Text = "ardoise" Then
            PB_8.Image = My.Resources.plafond_ardoise
        Else
            PB_8.Image = My.Resources.pla_défaut_8
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Slot 9 version and the last of the six, reading TB_typecomp_9 and writing PB_9.
    ''' </summary>
    Function choix_image9()
        PB_9.Visible = True
        If TB_typecomp_9.Text = "bois" Then
            PB_9.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_9.Text = "dalle" Then
            PB_9.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_9.Text = "enduit" Then
            PB_9.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_9.Text = "enduit2" Then
            PB_9.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_9.Text = "isolant" Then
            PB_9.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_9.Text = "Lame d'air" Then
            PB_9.Image = My.Resources.plafond_Lame_d_air
        ElseIf TB_typecomp_9.Text = "plâtre" Then
            PB_9.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_9.Text = "Membrane d'étanchéïté" Then
            PB_9.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_9.Text = "tuile" Then
            PB_9.Image = My.Resources.plafond_tuile
        ElseIf TB_typecomp_9.Text = "ardoise" Then
            PB_9.Image = My.Resources.plafond_ardoise
        Else
            ' For example, text such as "béton", which is not in the list, ends here and shows
            ' pla_défaut_9.
            PB_9.Image = My.Resources.pla_défaut_9
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Handler for the first of nine buttons whose bodies are identical except for which B flag
    ''' ends up True.
    ''' </summary>
    Private Sub Button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1.Click
        ' Both calls run before anything below, so the visibility and captions set afterwards are
        ' applied after whatever these calls change and are what the user sees when the handler
        ' returns.
        effacerButtons_10()
        effschéma()
        ' The six captions are fixed strings assigned on every click, so the buttons read the same
        ' whichever of Button_1 to Button_9 was pressed. The pressed button is recorded only in
        ' the flags further down.
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        ' BT_retour is shown together with the six choices, so it becomes available in the same
        ' state as them.
        BT_retour.Visible = True

        ' All nine flags are assigned, not just the new one, so a flag raised by an earlier click
        ' is cleared. For example, clicking Button_7 and then Button_1 leaves B7 False and B1 as
        ' the only True flag.
        B1 = True
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' Dispo is set to False on each of the nine clicks, whatever value it held before.
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same as Button_1_Click, except that B2 is the flag raised.
    ''' </summary>
    Private Sub Button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True


        B1 = False
        ' This assignment is the only line that distinguishes this handler from the other eight.
        B2 = True
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence again, raising B3 and clearing the other eight flags and Dispo.
    ''' </summary>
    Private Sub Button_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = True
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence, raising B4.
    ''' </summary>
    Private Sub Button_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_4.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = True
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence, raising B5.
    ''' </summary>
    Private Sub Button_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_5.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = True
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence, raising B6.
    ''' </summary>
    Private Sub Button_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_6.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = True
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence, raising B7.
    ''' </summary>
    Private Sub Button_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_7.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = True
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same sequence, raising B8.
    ''' </summary>
    Private Sub Button_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_8.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = True
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Last of the nine handlers. After it runs, B9 is True, B1 to B8 and Dispo are False, and the
    ''' six captioned buttons and BT_retour are visible.
    ''' </summary>
    Private Sub Button_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_9.Click
        effacerButtons_10()
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Parement / finition intérieure"
        Button_20.Visible = True
        Button_20.Text = "Dalle Plafond"
        Button_21.Visible = True
        Button_21.Text = "Isolation"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de la toiture"
        Button_23.Visible = True
        Button_23.Text = "Lame d'air"
        Button_24.Visible = True
        Button_24.Text = "Membrane étanche à l'eau"
        BT_retour.Visible = True

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        ' Because every flag is written on each click, the result depends only on the most recent
        ' button pressed, not on the order of earlier clicks.
        B9 = True
        Dispo = False
    End Sub

End Class
