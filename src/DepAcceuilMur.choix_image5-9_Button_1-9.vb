' Shows the wall-layer images and drives the first step of choosing a layer on the wall form. Each
' choix_image method makes one picture box (slots 5 to 9) visible and sets its image from the text
' in the matching TB_typecomp box, using a slot-specific default when the text is not recognised.
' The nine button handlers share one pattern. Each calls effacerButtons_10 and effschéma, then
' shows BT_retour and Button_19 to Button_22 with fixed captions. It then sets the shared flags B1
' to B9 so that only its own flag is True, and sets Dispo to False.
Option Explicit On
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets PB_5 to visible, then tests TB_typecomp_5.Text against eight material strings in order
    ''' and loads the first match. The Function has no declared type and returns Nothing, so it is
    ''' called for its effect on PB_5. Text that matches none of the strings, such as an empty box
    ''' or "isolant " with a trailing space, falls through to the Else branch.
    ''' </summary>
    Public Function choix_image5()
        PB_5.Visible = True
        If TB_typecomp_5.Text = "bois" Then
            ' The material images are the same resources in all five slots. Only the fallback
            ' image in the Else branch differs from slot to slot.
            PB_5.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_5.Text = "brique" Then
            PB_5.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_5.Text = "enduit" Then
            PB_5.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_5.Text = "enduit2" Then
            PB_5.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_5.Text = "Lame d'air" Then
            ' The match needs the exact text "Lame d'air", with its capital L and apostrophe. This
            ' is the same string the button handlers put on Button_22.
            PB_5.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_5.Text = "isolant" Then
            PB_5.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_5.Text = "parpaing" Then
            PB_5.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_5.Text = "plâtre" Then
            ' The tested text keeps the circumflex ("plâtre"), but the resource it loads is named
            ' mur_platre without one. Keep both spellings as they are.
            PB_5.Image = My.Resources.mur_platre
        Else
            ' Each slot has its own default resource, here mur_défaut_5. Copying this method for a
            ' new slot needs both the control names and this resource changed.
            PB_5.Image = My.Resources.mur_défaut_5
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same text-to-image mapping as choix_image5, applied to TB_typecomp_6 and PB_6.
    ''' </summary>
    Public Function choix_image6()
        PB_6.Visible = True
        If TB_typecomp_6.Text = "bois" Then
            PB_6.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_6.Text = "brique" Then
            PB_6.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_6.Text = "enduit" Then
            PB_6.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_6.Text = "enduit2" Then
            PB_6.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_6.Text = "Lame d'air" Then
            PB_6.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_6.Text = "isolant" Then
            PB_6.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_6.Text = "parpaing" Then
            PB_6.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_6.Text = "plâtre" Then
            PB_6.Image = My.Resources.mur_platre
        Else
            ' Fallback for slot 6 is mur_défaut_6, not the slot 5 image.
            PB_6.Image = My.Resources.mur_défaut_6
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping for slot 7. Adding a material means adding a branch in each of the five
    ''' choix_image methods.
    ''' </summary>
    Public Function choix_image7()
        PB_7.Visible = True
        If TB_typecomp_7.Text = "bois" Then
            PB_7.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_7.Text = "brique" Then
            PB_7.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_7.Text = "enduit" Then
            PB_7.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_7.Text = "enduit2" Then
            PB_7.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_7.Text = "Lame d'air" Then
            PB_7.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_7.Text = "isolant" Then
            PB_7.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_7.Text = "parpaing" Then
            PB_7.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_7.Text = "plâtre" Then
            PB_7.Image = My.Resources.mur_platre
        Else
            ' Fallback for slot 7.
            PB_7.Image = My.Resources.mur_défaut_7
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping for slot 8, reading TB_typecomp_8 and writing PB_8.
    ''' </summary>
    Public Function choix_image8()
        PB_8.Visible = True
        If TB_typecomp_8.Text = "bois" Then
            PB_8.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_8.Text = "brique" Then
            PB_8.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_8.Text = "enduit" Then
            PB_8.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_8.Text = "enduit2" Then
            PB_8.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_8.Text = "Lame d'air" Then
            PB_8.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_8.Text = "isolant" Then
            PB_8.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_8.Text = "parpaing" Then
            PB_8.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_8.Text = "plâtre" Then
            PB_8.Image = My.Resources.mur_platre
        Else
            ' Fallback for slot 8.
            PB_8.Image = My.Resources.mur_défaut_8
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping for slot 9, the last slot handled here.
    ''' </summary>
    Public Function choix_image9()
        PB_9.Visible = True
        If TB_typecomp_9.Text = "bois" Then
            PB_9.Image = My.Resources.mur_bois
        ElseIf TB_typecomp_9.Text = "brique" Then
            PB_9.Image = My.Resources.mur_brique
        ElseIf TB_typecomp_9.Text = "enduit" Then
            PB_9.Image = My.Resources.mur_enduit
        ElseIf TB_typecomp_9.Text = "enduit2" Then
            PB_9.Image = My.Resources.mur_enduit2
        ElseIf TB_typecomp_9.Text = "Lame d'air" Then
            PB_9.Image = My.Resources.mur_Lame_d_air
        ElseIf TB_typecomp_9.Text = "isolant" Then
            PB_9.Image = My.Resources.mur_isolant
        ElseIf TB_typecomp_9.Text = "parpaing" Then
            PB_9.Image = My.Resources.mur_parpaing
        ElseIf TB_typecomp_9.Text = "plâtre" Then
            PB_9.Image = My.Resources.mur_platre
        Else
            ' Fallback for slot 9.
            PB_9.Image = My.Resources.mur_défaut_9
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Handles Button_1 and starts a layer choice. It opens the back button and the four category
    ''' buttons, and records that Button_1 was the one pressed. Here BT_retour is shown before the
    ''' two helper calls; the other eight handlers show it after effacerButtons_10.
    ''' </summary>
    Private Sub Button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1.Click
        BT_retour.Visible = True
        effacerButtons_10()
        effschéma()
        ' The four captions are written on every click, so Button_19 to Button_22 always read the
        ' same whichever of Button_1 to Button_9 was pressed. Only the flags tell them apart.
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
        ' All nine flags are assigned, not just B1. This clears whatever an earlier click left
        ' True, so exactly one flag is True when the handler ends. For example, Button_4 followed
        ' by Button_1 leaves B4 False and B1 True.
        B1 = True
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' Every one of the nine handlers resets Dispo to False.
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same steps as Button_1_Click, but only B2 is set True.
    ''' </summary>
    Private Sub Button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
        ' B1 is cleared explicitly, so an earlier click on Button_1 does not stay recorded.
        B1 = False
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
    ''' Same steps, with B3 as the only True flag.
    ''' </summary>
    Private Sub Button_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
        B1 = False
        B2 = False
        ' This flag is the only value that differs from the other handlers.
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
    ''' Same steps, with B4 as the only True flag.
    ''' </summary>
    Private Sub Button_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_4.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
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
    ''' Same steps for Button_5, with B5 set True.
    ''' </summary>
    Private Sub Button_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_5.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
        B1 = False
        B2 = False
        B3 = False
        B4 = False
        ' B5 shares digit 5 with PB_5 and choix_image5, but no code in this file links them.
        B5 = True
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        Dispo = False
    End Sub

    ''' <summary>
    ''' Same steps for Button_6, with B6 set True.
    ''' </summary>
    Private Sub Button_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_6.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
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
    ''' Same steps for Button_7, with B7 set True.
    ''' </summary>
    Private Sub Button_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_7.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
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
    ''' Same steps for Button_8, with B8 set True.
    ''' </summary>
    Private Sub Button_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_8.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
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
    ''' Same steps for Button_9, the last of the nine, with B9 set True. A new button would need its
    ''' own flag here and an extra False assignment in every other handler to keep just one flag
    ''' True.
    ''' </summary>
    Private Sub Button_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_9.Click
        effacerButtons_10()
        BT_retour.Visible = True
        effschéma()
        Button_19.Visible = True
        Button_19.Text = "Isolation"
        Button_20.Visible = True
        Button_20.Text = ("Structure Porteuse")
        Button_21.Visible = True
        Button_21.Text = "Habillage"
        Button_22.Visible = True
        Button_22.Text = "Lame d'air"
        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = True
        ' Dispo is set False last, after the flags, as in every other handler.
        Dispo = False
    End Sub

End Class
