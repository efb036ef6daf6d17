' Seven near-identical methods each make one numbered picture box visible and fill it with a
' picture chosen from the exact text of the text box with the same number (TB_typecomp_3 drives
' PB_3, and so on up to 9). Each method reads one text box and writes one picture box, so the
' methods share no state beyond those form controls and can be called in any order or repeatedly.
' Every method holds the same list of recognised type strings and the same mapping to resource
' images. Only the fallback image differs, being the slot's own pla_défaut_n. Every method returns
' Nothing, so callers rely only on the change to the picture box.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The picture box is made visible before the image is chosen, so even an unrecognised or empty
    ''' type still shows a picture, the slot's default. The ElseIf chain is read top to bottom and
    ''' stops at the first equal string. The listed strings are all different, so at most one branch
    ''' can match. With no As clause the function returns Object, and it always returns Nothing.
    ''' </summary>
    Public Function choix_image3()
        PB_3.Visible = True

        ' The comparison uses = on the raw Text with no trimming or case change. Under the default
        ' Option Compare Binary, "dalle " with a trailing space or "Dalle" matches nothing here
        ' and falls through to the default picture.
        If TB_typecomp_3.Text = "dalle" Then

            PB_3.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_3.Text = "chape" Then

            PB_3.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_3.Text = "sable" Then

            PB_3.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_3.Text = "argile" Then

            PB_3.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_3.Text = "roche" Then

            PB_3.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_3.Text = "polyuréthane" Then

            PB_3.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_3.Text = "polystyrène" Then

            PB_3.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_3.Text = "caoutchouc" Then

            PB_3.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_3.Text = "laine minérale" Then

            ' "laine minérale" maps to the pla_isolant resource. Renaming or removing that
            ' resource breaks this branch in all seven methods.
            PB_3.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_3.Text = "fibre de bois" Then

            PB_3.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_3.Text = "enduit" Then

            ' Because the test is full equality and not a prefix test, "enduit" does not catch
            ' "enduit2". The next branch is still reached for that exact text.
            PB_3.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_3.Text = "enduit2" Then

            PB_3.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_3.Text = "bois" Then

            PB_3.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_3.Text = "tapis" Then

            PB_3.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_3.Text = "plâtre" Then

            PB_3.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_3.Text = "Membrane d'étanchéïté" Then

            ' "Membrane d'étanchéïté" reuses the polyuréthane picture, so both types show the same
            ' image. The string must match exactly, including the capital M and the accented
            ' letters, for this branch to be taken.
            PB_3.Image = My.Resources.plancher_polyuréthane
        Else

            ' This branch is reached for empty text and for any type not listed above. Its
            ' resource is numbered for slot 3, so each slot keeps its own fallback image.
            PB_3.Image = My.Resources.pla_défaut_3
        End If
        ' The return value carries no information. Callers that assign it get Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' This method runs the same chain as choix_image3, bound to TB_typecomp_4 and PB_4. A type
    ''' added to one method has to be added to all seven for the slots to stay consistent. For
    ''' example, "tapis" typed in TB_typecomp_4 sets PB_4 to plancher_tapis and leaves every other
    ''' slot unchanged.
    ''' </summary>
    Public Function choix_image4()
        PB_4.Visible = True

        If TB_typecomp_4.Text = "dalle" Then

            PB_4.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_4.Text = "chape" Then

            PB_4.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_4.Text = "sable" Then

            PB_4.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_4.Text = "argile" Then

            PB_4.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_4.Text = "roche" Then

            PB_4.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_4.Text = "polyuréthane" Then

            PB_4.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_4.Text = "polystyrène" Then

            PB_4.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_4.Text = "caoutchouc" Then

            PB_4.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_4.Text = "laine minérale" Then

            PB_4.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_4.Text = "fibre de bois" Then

            PB_4.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_4.Text = "enduit" Then

            PB_4.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_4.Text = "enduit2" Then

            PB_4.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_4.Text = "bois" Then

            PB_4.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_4.Text = "tapis" Then

            PB_4.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_4.Text = "plâtre" Then

            PB_4.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_4.Text = "Membrane d'étanchéïté" Then

            ' This branch gives the same polyuréthane image as the "polyuréthane" entry, as in the
            ' other slots.
            PB_4.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 4 fallback covers empty text and unknown types.
            PB_4.Image = My.Resources.pla_défaut_4
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' This method gives slot 5 the same logic, reading TB_typecomp_5 and writing PB_5. PB_5 is set
    ''' visible before the check, so an unknown type still shows pla_défaut_5 instead of leaving the
    ''' box hidden.
    ''' </summary>
    Public Function choix_image5()
        PB_5.Visible = True

        If TB_typecomp_5.Text = "dalle" Then

            PB_5.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_5.Text = "chape" Then

            PB_5.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_5.Text = "sable" Then

            PB_5.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_5.Text = "argile" Then

            PB_5.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_5.Text = "roche" Then

            PB_5.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_5.Text = "polyuréthane" Then

            PB_5.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_5.Text = "polystyrène" Then

            PB_5.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_5.Text = "caoutchouc" Then

            PB_5.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_5.Text = "laine minérale" Then

            PB_5.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_5.Text = "fibre de bois" Then

            PB_5.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_5.Text = "enduit" Then

            PB_5.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_5.Text = "enduit2" Then

            PB_5.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_5.Text = "bois" Then

            PB_5.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_5.Text = "tapis" Then

            PB_5.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_5.Text = "plâtre" Then

            PB_5.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_5.Text = "Membrane d'étanchéïté" Then

            ' The membrane type shares the polyuréthane picture in this slot too.
            PB_5.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 5 fallback covers empty text and unknown types.
            PB_5.Image = My.Resources.pla_défaut_5
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' This method gives slot 6 the same logic, reading TB_typecomp_6 and writing PB_6. Calling it
    ''' again after the text changes replaces the previous image, because each branch assigns Image
    ''' outright.
    ''' </summary>
    Public Function choix_image6()
        PB_6.Visible = True

        If TB_typecomp_6.Text = "dalle" Then

            PB_6.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_6.Text = "chape" Then

            PB_6.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_6.Text = "sable" Then

            PB_6.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_6.Text = "argile" Then

            PB_6.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_6.Text = "roche" Then

            PB_6.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_6.Text = "polyuréthane" Then

            PB_6.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_6.Text = "polystyrène" Then

            PB_6.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_6.Text = "caoutchouc" Then

            PB_6.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_6.Text = "laine minérale" Then

            PB_6.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_6.Text = "fibre de bois" Then

            PB_6.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_6.Text = "enduit" Then

            PB_6.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_6.Text = "enduit2" Then

            PB_6.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_6.Text = "bois" Then

            PB_6.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_6.Text = "tapis" Then

            PB_6.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_6.Text = "plâtre" Then

            PB_6.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_6.Text = "Membrane d'étanchéïté" Then

            ' The membrane type shares the polyuréthane picture here as well.
            PB_6.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 6 fallback covers empty text and unknown types.
            PB_6.Image = My.Resources.pla_défaut_6
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' This method gives slot 7 the same logic, reading TB_typecomp_7 and writing PB_7. Only the
    ''' final Else resource differs from the other slots.
    ''' </summary>
    Public Function choix_image7()
        PB_7.Visible = True

        If TB_typecomp_7.Text = "dalle" Then

            PB_7.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_7.Text = "chape" Then

            PB_7.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_7.Text = "sable" Then

            PB_7.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_7.Text = "argile" Then

            PB_7.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_7.Text = "roche" Then

            PB_7.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_7.Text = "polyuréthane" Then

            PB_7.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_7.Text = "polystyrène" Then

            PB_7.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_7.Text = "caoutchouc" Then

            PB_7.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_7.Text = "laine minérale" Then

            PB_7.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_7.Text = "fibre de bois" Then

            PB_7.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_7.Text = "enduit" Then

            PB_7.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_7.Text = "enduit2" Then

            PB_7.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_7.Text = "bois" Then

            PB_7.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_7.Text = "tapis" Then

            PB_7.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_7.Text = "plâtre" Then

            PB_7.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_7.Text = "Membrane d'étanchéïté" Then

            ' The membrane type shares the polyuréthane picture here as well.
            PB_7.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 7 fallback covers empty text and unknown types.
            PB_7.Image = My.Resources.pla_défaut_7
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' This method gives slot 8 the same logic, reading TB_typecomp_8 and writing PB_8. For
    ''' example, "roche" sets PB_8 to plancher_roche, while "Roche" goes to pla_défaut_8 under
    ''' binary comparison.
    ''' </summary>
    Public Function choix_image8()
        PB_8.Visible = True

        If TB_typecomp_8.Text = "dalle" Then

            PB_8.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_8.Text = "chape" Then

            PB_8.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_8.Text = "sable" Then

            PB_8.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_8.Text = "argile" Then

            PB_8.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_8.Text = "roche" Then

            PB_8.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_8.Text = "polyuréthane" Then

            PB_8.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_8.Text = "polystyrène" Then

            PB_8.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_8.Text = "caoutchouc" Then

            PB_8.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_8.Text = "laine minérale" Then

            PB_8.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_8.Text = "fibre de bois" Then

            PB_8.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_8.Text = "enduit" Then

            PB_8.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_8.Text = "enduit2" Then

            PB_8.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_8.Text = "bois" Then

            PB_8.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_8.Text = "tapis" Then

            PB_8.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_8.Text = "plâtre" Then

            PB_8.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_8.Text = "Membrane d'étanchéïté" Then

            ' The membrane type shares the polyuréthane picture here as well.
            PB_8.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 8 fallback covers empty text and unknown types.
            PB_8.Image = My.Resources.pla_défaut_8
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' This method gives slot 9 the same logic, reading TB_typecomp_9 and writing PB_9. It is the
    ''' last of the seven, and none of the methods covers a slot below 3 or above 9.
    ''' </summary>
    Public Function choix_image9()
        PB_9.Visible = True

        If TB_typecomp_9.Text = "dalle" Then

            PB_9.Image = My.Resources.pla_dalle
        ElseIf TB_typecomp_9.Text = "chape" Then

            PB_9.Image = My.Resources.plancher_chape
        ElseIf TB_typecomp_9.Text = "sable" Then

            PB_9.Image = My.Resources.plancher_sable
        ElseIf TB_typecomp_9.Text = "argile" Then

            PB_9.Image = My.Resources.plancher_argile
        ElseIf TB_typecomp_9.Text = "roche" Then

            PB_9.Image = My.Resources.plancher_roche
        ElseIf TB_typecomp_9.Text = "polyuréthane" Then

            PB_9.Image = My.Resources.plancher_polyuréthane
        ElseIf TB_typecomp_9.Text = "polystyrène" Then

            PB_9.Image = My.Resources.plancher_polystyrène
        ElseIf TB_typecomp_9.Text = "caoutchouc" Then

            PB_9.Image = My.Resources.plancher_Caoutchouc
        ElseIf TB_typecomp_9.Text = "laine minérale" Then

            PB_9.Image = My.Resources.pla_isolant
        ElseIf TB_typecomp_9.Text = "fibre de bois" Then

            PB_9.Image = My.Resources.plancher_fibre_de_bois
        ElseIf TB_typecomp_9.Text = "enduit" Then

            PB_9.Image = My.Resources.pla_enduit
        ElseIf TB_typecomp_9.Text = "enduit2" Then

            PB_9.Image = My.Resources.pla_enduit2
        ElseIf TB_typecomp_9.Text = "bois" Then

            PB_9.Image = My.Resources.pla_bois
        ElseIf TB_typecomp_9.Text = "tapis" Then

            PB_9.Image = My.Resources.plancher_tapis
        ElseIf TB_typecomp_9.Text = "plâtre" Then

            PB_9.Image = My.Resources.pla_platre
        ElseIf TB_typecomp_9.Text = "Membrane d'étanchéïté" Then

            ' The membrane type shares the polyuréthane picture here as well.
            PB_9.Image = My.Resources.plancher_polyuréthane
        Else

            ' The slot 9 fallback covers empty text and unknown types.
            PB_9.Image = My.Resources.pla_défaut_9
        End If
        ' As in the other slots, the function returns Nothing, and its only effect is the update
        ' to PB_9.
        Return Nothing
    End Function

End Class
