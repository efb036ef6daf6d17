Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    Private Sub DepAcceuilPlancher_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CB_nombre_comp.DataSource = {"_ 2 composants _", "_ 3 composants _", "_ 4 composants _", "_ 5 composants _", "_ 6 composants _", "_ 7 composants _", "_ 8 composants _", "_ 9 composants _"}
        ' The Text must match one DataSource item exactly, or no item gets selected.
        CB_nombre_comp.Text = "_ 2 composants _"
        CB_HIVER_ETE.DataSource = {"Cas Hiver", "Cas Eté"}
        CB_HIVER_ETE.Text = "Cas Hiver"
        CB_choix_config.DataSource = {"Dimension L x l", "Dimension A & P"}
        ' "A & P" is the default, which matches the area and perimeter captions set below.
        CB_choix_config.Text = "Dimension A & P"
        BT_MOD_PLANCH.Visible = False
        effacerButtons_10()
        effacertableau()
        effschéma()
        BT_retour.Visible = False
        LBL_recalc.Visible = False
        Label27.Text = "Aire du Plancher"
        Label28.Text = "Périmètre du Plancher"
        LB_box1.Text = "Aire ="
        LB_box2.Text = "Per ="
        LB_box1_unit.Text = "m²"
        TB_ep_1.Text = "0"
        Button_2.Visible = True
        TB_lambda_2.Visible = True
        TB_typecomp_2.Visible = True
        TB_typemat_2.Visible = True
        LB_lambda_2.Visible = True
        LB_lambdaunit_2.Visible = True

        'Initialisation 
        Deserialisation_Chape_Interm()          'Récupération de la bbd chape (matériau par défaut)
        Deserialisation_Dalle_Interm()          'Récupération de la bbd dalle (matériau par défaut)
        Deserialisation_Iso_Interm()            'Récupération de la bbd Isolant (matériau par défaut)
        Deserialisation_Revet_Interm()          'Récupération de la bbd revetement de sol (matériau par défaut)
        Deserialisation_Sol_Interm()
    End Sub
   
    Private Sub Button_calculer_Click(sender As System.Object, e As System.EventArgs) Handles Button_calculer.Click
        effacerButtons_10()
        BT_retour.Visible = False
        ' Plain And, not AndAlso, so verifVal() always runs. Only the exact texts "" and "0" count
        ' as missing, so "0.0" passes.
        If verifVal() = True And TB_Emur.Text <> "" And TB_Emur.Text <> "0" And TB_Box1.Text <> "" And TB_Box1.Text <> "0" And TB_Box2.Text <> "" And TB_Box2.Text <> "0" Then
            verifepglobal()
            calculEptot()
            calculU()
            aff_schéma()
            ' Fdc is set only when all checks pass. A failed attempt leaves its earlier value.
            Fdc = True 'la composition est validée
            LBL_recalc.Visible = False
        Else 'Valeur entrée vide 
            MsgBox("Attention, vous avez oublié de renseigner une valeur")
            If TB_Emur.Text = "" Or TB_Emur.Text = "0" Then 'Détection case Tb_Emur vide pour changement de couleur
                TB_Emur.BackColor = Color.LightCoral
                LB_emur.BackColor = Color.LightCoral
                LB_emur_unit.BackColor = Color.LightCoral
            End If
            If TB_Box1.Text = "" Or TB_Box1.Text = "0" Then 'Détection case Tb_Box1 vide pour changement de couleur
                TB_Box1.BackColor = Color.LightCoral
                LB_box1.BackColor = Color.LightCoral
                LB_box1_unit.BackColor = Color.LightCoral
            End If
            If TB_Box2.Text = "" Or TB_Box2.Text = "0" Then 'Détection case Tb_Box2 vide pour changement de couleur
                TB_Box2.BackColor = Color.LightCoral
                LB_box2.BackColor = Color.LightCoral
                LB_box2_unit.BackColor = Color.LightCoral
            End If
        End If
    End Sub

    Private Sub BT_retour_Click(sender As System.Object, e As System.EventArgs) Handles BT_retour.Click
        If Button_10.Visible = True Then 'Saisie d'un matériau
            ' This needs Liste_Sol_Interm loaded in Load and holding at least one item, or
            ' indexing entry 0 throws. Matching on the button caption tells the Sol Interm entry
            ' apart from the other materials.
            If Button_10.Text = Liste_Sol_Interm(0).Nom Then 'C'est le Sol Interm
                effacerButtons_10()
                BT_retour.Visible = False
            Else 'C'est un autre matériau
                effacerButtons_10()
                Button_19.Visible = True
                Button_19.Text = "Chape"
                Button_20.Visible = True
                Button_20.Text = "Dalle "
                Button_21.Visible = True
                Button_21.Text = "Isolation du sol"
                Button_22.Visible = True
                Button_22.Text = "Revêtement de sol"
                Button_23.Visible = True
                Button_23.Text = "Membrane d'étanchéité"
                ' All selection flags are cleared so no material category stays selected once the
                ' category menu is back.
                ChapeSelec = False
                DalleSelec = False
                IsoSelec = False
                RevetSelec = False
                SolSelec = False
                Dispo = False
            End If
        Else 'Retour
            effacerButtons_10()
            BT_retour.Visible = False
        End If
    End Sub


    Private Sub PictureBox10_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox10.Click
        ' Dispose ferme l'écran comme Close, sans la validation de toutes les zones que Mono fait à la
        ' fermeture (un message par épaisseur ou conductivité vide des lignes inutilisées).
        Me.Dispose()
        DepAcceuilGenerale.Show()
    End Sub

    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click
        FAQ.Show()
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        DepPlancherAide.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click 'Bouton ajouter au dep global
        'vérif Valeur
        If TB_ResultatU.Text = Nothing Then
            Exit Sub
        Else
            ' The index is read before Add. When the grid keeps its trailing new-row entry, Add
            ' inserts above it, so the new row sits at the old RowCount - 1. The index must be
            ' taken before the call.
            num = (dep_global.DataGridView1.RowCount - 1)
            ' dn is a field of this form instance, so the count runs on across clicks and is never
            ' reset in Load. The first floor added is "Plancher 1".
            dn = dn + 1
            dep_global.DataGridView1.Rows.Add()
            dep_global.DataGridView1.Rows(num).Cells("nom").Value = "Plancher " & dn 'Nommage des lignes en P1 P2 P3 P4...
            ' This is the U field from the last calculU run, not the text in TB_ResultatU. It only
            ' matches what is shown if nothing has changed it since.
            dep_global.DataGridView1.Rows(num).Cells("U").Value = U 'Ajout de la valeur de U dans le tableau de DEP global
            ' The surface cell stays red until it is filled in the global table.
            dep_global.DataGridView1.Rows(num).Cells("S").Style.BackColor = Color.LightCoral 'Mise en rouge de la colonne Surface en attendant la saisie
            ' Each new floor starts with a count of 1.
            dep_global.DataGridView1.Rows(num).Cells("nombre").Value = 1
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        dep_global.Show()
    End Sub
End Class
