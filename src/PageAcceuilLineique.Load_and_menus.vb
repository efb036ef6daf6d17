' Sets up the home form for floor/wall junctions and routes its menu picture boxes and buttons.
' The load handler fills the five drop-down lists with fixed choices, writes zero into the text
' inputs and psi, and hides every input, check label and result control except the junction
' choice. Hover handlers swap picture-box images. Clicking the worksheet picture opens the
' calculation sheet only while the Fdc flag is True. The mode buttons open the wall, floor and
' ceiling forms through their default instances.
Imports System.Math

Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    '<--- Fin déclarations--->

    '<--- Programme menu/FC/FAQ/Sauver --->
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        ' Puts back the normal image once the cursor leaves, undoing any hover highlight.
        PictureBox7.Image = My.Resources.Feuille_de_calcul ' Reaffichage de l'image de base
    End Sub
    ''' <summary>
    ''' Hover pair: the clicked-style FAQ image shows on enter and the plain one returns on leave.
    ''' </summary>
    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.FAQ_clique
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.FAQ
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' ShowDialog is modal, so this form stays blocked until the sheet is closed; without a
        ' calculation only a message box appears.
        If Fdc = True Then 'Affichage de la feuille de calcul dans une nouvelle fenêtre sous conditions qu'un calcul ait été réalisé
            DepFeuilleCalcLiné.ShowDialog()
        Else
            MsgBox("Vous devez réaliser un calcul avant de pouvoir afficher la feuille de calcul")
        End If
    End Sub

    ' <---SELECTION LIAISON--->
    Private Sub BT_MOD_MUR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MOD_MUR.Click
        ' Show is non-modal, so this form and the opened one stay usable side by side.
        DepAcceuilMur.Show()
    End Sub
    Private Sub BT_MOD_PLANCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MOD_PLANCH.Click
        DepAcceuilPlancher.Show()
    End Sub
    Private Sub BT_MOD_PLAF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MOD_PLAF.Click
        DepAcceuilPlafond.Show()
    End Sub


    ' <---Mise en place INTERFACE--->
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hides the button for this form's own mode, since the user is already in it.
        BT_MOD_LIN.Visible = False
        CB_choix.Text = ""
        ' Binding a non-empty array selects its first item, so the list opens on "plancher bas /
        ' mur" rather than blank.
        CB_choix.DataSource = {"plancher bas / mur", "plancher intermédiaire / mur", "plancher haut / mur"}   ' Menu déroulant
        CB_PB.DataSource = {"béton à ossature lourde", "béton plein", "dallage"}  ' Menu déroulant
        CB_mur.DataSource = {"brique", "béton de granulats", "béton banché", "béton préfabriqué lourd"}  ' Menu déroulant
        CB_isoPB.DataSource = {"non isolé", "sous face", "par dessus"}  ' Menu déroulant
        CB_isomur.DataSource = {"non isolé", "intérieure", "extérieure"}  ' Menu déroulant

        ' Initialisation des zoneTEXTE
        TB_d.Text = 0
        TB_ePB.Text = 0
        TB_emur.Text = 0
        TB_Ris.Text = 0
        ' Each load starts with a zero coefficient.
        psi = 0

        ' Rendre les objets INVISIBLE POUR LANCEMENT
        CB_PB.Visible = False
        LB_PB.Visible = False
        CB_mur.Visible = False
        LB_mur.Visible = False
        CB_isomur.Visible = False
        LB_isomur.Visible = False
        CB_isoPB.Visible = False
        LB_isoPB.Visible = False
        LB_emur.Visible = False
        TB_emur.Visible = False
        LB_ePB.Visible = False
        TB_ePB.Visible = False
        LB_Ris.Visible = False
        TB_Ris.Visible = False
        GB_plein.Visible = False
        RB_plein.Visible = False
        RB_creux.Visible = False
        LB_d.Visible = False
        TB_d.Visible = False
        Button1.Visible = False
        TB_psi.Visible = False

        'Label objets VERIF, invisibles
        LB_ePB_text.Visible = False
        LB_epPB_OK1.Visible = False
        LB_epPB_OK2.Visible = False
        LB_epPB_OK3.Visible = False
        LB_ePB_unit.Visible = False
        LB_epmur_OK1.Visible = False
        LB_epmur_OK2.Visible = False
        LB_epmur_OK3.Visible = False
        LB_emur_text1.Visible = False
        LB_emur_text2.Visible = False
        LB_emur_unit.Visible = False
        LB_Ris_text1.Visible = False
        LB_Ris_text2.Visible = False
        LB_Ris_OK1.Visible = False
        LB_Ris_OK2.Visible = False
        LB_ris_OK3.Visible = False
        LB_ris_unit.Visible = False
        LB_d_text.Visible = False
        LB_d_OK1.Visible = False
        LB_d_OK2.Visible = False
        LB_d_unit.Visible = False
        ' Fin des labels de vérification

        LB_psi_unit.Visible = False
        LB_comb.Visible = False
        ' The image box stays visible but shows the blank image.
        PB_img.Visible = True
        PB_img.Image = My.Resources.vide
        PictureBox18.Image = My.Resources.vide
        PictureBox19.Image = My.Resources.vide
        PictureBox20.Image = My.Resources.vide


    End Sub
End Class
