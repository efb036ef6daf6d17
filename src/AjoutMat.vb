''' <summary>
''' Form that creates a new material and adds it to one of the material lists held by the wall,
''' floor or ceiling library forms (DepBibli_mur, DepBibli_Plancher, DepBibli_Plafond). On load it
''' reads which category flag is set on those forms. It keeps the selected list position in j and
''' fills CB_typemat with the material types allowed for that category. Changing the type shows a
''' matching thumbnail in PB_mat. Saving runs verifValeurs, builds a Matériau from the fields,
''' inserts it at position j in the flagged list, asks that form to refresh, reselects index j and
''' closes, while exiting only reselects j and closes.
''' </summary>
Public Class AjoutMat
    ''' <summary>
    ''' Set by the constructor, then replaced in Load by the first element of the flagged list; it
    ''' is only read to prefill the text boxes.
    ''' </summary>
    Private _MatAModifier As Matériau
    ''' <summary>
    ''' Insertion and reselection index in the library list box, computed once in Load and reused by
    ''' the save and exit buttons; 0 when nothing is selected.
    ''' </summary>
    Dim j As Integer
    Public Sub New(ByVal MatAModifier As Matériau) 'ce constucteur recoit en paramètre le matériau sélectionné
        InitializeComponent()
        _MatAModifier = MatAModifier
    End Sub

    ''' <summary>
    ''' The category checks run in a fixed order. For j, the first matching library wins (wall, then
    ''' floor, then ceiling). The type list below is set by three separate If blocks, so if flags
    ''' from several library forms were set, the last block would decide the combo box contents.
    ''' </summary>
    Private Sub AjoutEditionMat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'verif du type de matériau sélectionné dans les différents DépBibli puis remplir la combobox CB_matériau
        If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
            ' SelectedItem is an Object, so an empty selection (Nothing) compares equal to "" and
            ' sends j to 0, the top of the list; otherwise the new material goes at the selected
            ' row, e.g. selected row 3 gives j = 3.
            If DepBibli_mur.LB_ListMatériau.SelectedItem = "" Then
                j = 0
            Else
                j = DepBibli_mur.LB_ListMatériau.SelectedIndex
            End If
        ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
            If DepBibli_Plancher.LB_ListMatériau.SelectedItem = "" Then
                j = 0
            Else
                j = DepBibli_Plancher.LB_ListMatériau.SelectedIndex
            End If
        ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
            If DepBibli_Plafond.LB_ListMatériau.SelectedItem = "" Then
                j = 0
            Else
                j = DepBibli_Plafond.LB_ListMatériau.SelectedIndex
            End If
        End If

        If DepBibli_mur.Iso_mur = True Then
            ' Item(0) needs the flagged list to hold at least one material; on an empty list it
            ' throws ArgumentOutOfRangeException and Load stops here.
            _MatAModifier = DepBibli_mur._Liste_Iso_mur.Item(0)
            ' Assigning DataSource and then Text each move the selection in CB_typemat, which
            ' raises CB_typemat_SelectedIndexChanged and shows the thumbnail for the default type
            ' before the user picks anything.
            CB_typemat.DataSource = New String() {"isolant"}
            CB_typemat.Text = "isolant"
        ElseIf DepBibli_mur.StrucPort = True Then
            _MatAModifier = DepBibli_mur._Liste_StrucPort.Item(0)
            CB_typemat.DataSource = New String() {"parpaing", "brique", "défaut"}
            CB_typemat.Text = "parpaing"
        ElseIf DepBibli_mur.Habillage = True Then
            _MatAModifier = DepBibli_mur._Liste_Habillage.Item(0)
            CB_typemat.DataSource = New String() {"enduit", "enduit2", "plâtre", "bois", "défaut"}
            CB_typemat.Text = "enduit"
        End If

        If DepBibli_Plancher.Chape = True Then
            _MatAModifier = DepBibli_Plancher._Liste_chape.Item(0)
            CB_typemat.DataSource = New String() {"chape"}
            CB_typemat.Text = "chape"
        ElseIf DepBibli_Plancher.Sol = True Then
            _MatAModifier = DepBibli_Plancher._Liste_sol.Item(0)
            CB_typemat.DataSource = New String() {"sable", "argile", "roche", "défaut"}
            CB_typemat.Text = "sable"
        ElseIf DepBibli_Plancher.dalle_plancher = True Then
            _MatAModifier = DepBibli_Plancher._Liste_dalle_plancher.Item(0)
            CB_typemat.DataSource = New String() {"dalle"}
            CB_typemat.Text = "dalle"
        ElseIf DepBibli_Plancher.Iso_plancher = True Then
            _MatAModifier = DepBibli_Plancher._Liste_Iso_plancher.Item(0)
            CB_typemat.DataSource = New String() {"polyuréthane", "polystyrène", "laine minérale", "fibre de bois"}
            ' The default here is the third entry, not the first; setting Text to a value present
            ' in the list selects that entry.
            CB_typemat.Text = "laine minérale"
        ElseIf DepBibli_Plancher.revet_plancher = True Then
            _MatAModifier = DepBibli_Plancher._Liste_revet_plancher.Item(0)
            CB_typemat.DataSource = New String() {"enduit", "enduit2", "caoutchouc", "plâtre", "tapis", "bois", "défaut"}
            CB_typemat.Text = "enduit"
        End If

        If DepBibli_Plafond.Parement = True Then
            _MatAModifier = DepBibli_Plafond._Liste_Parement.Item(0)
            CB_typemat.DataSource = New String() {"bois", "enduit", "enduit2", "plâtre", "défaut"}
            CB_typemat.Text = "bois"
        ElseIf DepBibli_Plafond.dalle_plafond = True Then
            _MatAModifier = DepBibli_Plafond._Liste_Dalle_plafond.Item(0)
            CB_typemat.DataSource = New String() {"dalle"}
            CB_typemat.Text = "dalle"
        ElseIf DepBibli_Plafond.iso_plafond = True Then
            _MatAModifier = DepBibli_Plafond._Liste_Iso_plafond.Item(0)
            CB_typemat.DataSource = New String() {"isolant"}
            CB_typemat.Text = "isolant"
        ElseIf DepBibli_Plafond.revet_plafond = True Then
            _MatAModifier = DepBibli_Plafond._Liste_Revet_plafond.Item(0)
            CB_typemat.DataSource = New String() {"tuile", "ardoise", "défaut"}
            CB_typemat.Text = "tuile"
        End If

        ' Still Nothing when the constructor received Nothing and no flag above matched, or when
        ' the first list element is itself Nothing.
        If _MatAModifier Is Nothing Then
            'l'utilisateur doit d'aborde selectionné le type de matériau qu'il désire ajoutéer à sa bibli de matériaux
        Else
            'compléter les indications dans le textbox
            TXT_nom.Text = _MatAModifier.Nom
            TXT_lambda.Text = _MatAModifier.lambda
            TXT_EpBase.Text = _MatAModifier.Epbase
            TXT_Description.Text = _MatAModifier.Description
        End If


        '___________________________________________________________________________________________
        'vidé toute les textbox
        TXT_nom.Text = ""
        ' This clearing runs after the prefill, so the form opens with all four text boxes empty,
        ' whatever _MatAModifier held.
        TXT_lambda.Text = ""
        TXT_EpBase.Text = ""
        TXT_Description.Text = ""
    End Sub

    Private Sub BT_SAVE_MAT_Click(sender As System.Object, e As System.EventArgs) Handles BT_SAVE_MAT.Click
        'sauvegarde du matériau crée

        'verification des différents éléments de renseigment
        'type de matériau
        'lambda
        'EP base

        'si des valeurs ne sont pas adéquate alors un msg box s'affiche et indique all user de corriger et jamais passer le save
        If verifValeurs() = True Then


            '___________________________________________________________________________________________
            'sauvegarde dans la variable
            Dim NouveauMat As New Matériau
            NouveauMat.TypeMat = CB_typemat.Text
            NouveauMat.Nom = TXT_nom.Text
            NouveauMat.lambda = TXT_lambda.Text
            ' CDbl parses with the current culture; verifValeurs has already replaced a
            ' non-numeric thickness with "0", so this conversion receives a string that IsNumeric
            ' accepted.
            NouveauMat.Epbase = CDbl(TXT_EpBase.Text)
            NouveauMat.Description = TXT_Description.Text


            '__________
            'ajouter l'element crée à la collection correspondant au type de matériau sélectionné
            If DepBibli_mur.Iso_mur Then
                ' Insert at j puts the new material before the row that was selected and shifts it
                ' and every later row down by one; e.g. with j = 2 the previous item 2 becomes
                ' item 3. A j equal to the list count appends at the end, and anything larger
                ' throws.
                DepBibli_mur._Liste_Iso_mur.Insert(j, NouveauMat)
                ' The library form is asked to redisplay the list only after the insert, so its
                ' list box shows the new element.
                DepBibli_mur.UpdateListe_Iso_mur()
            ElseIf DepBibli_mur.StrucPort Then
                DepBibli_mur._Liste_StrucPort.Insert(j, NouveauMat)
                DepBibli_mur.UpdateListe_StrucPort()
            ElseIf DepBibli_mur.Habillage Then
                DepBibli_mur._Liste_Habillage.Insert(j, NouveauMat)
                DepBibli_mur.UpdateListe_Habillage()
            End If


            '__________
            If DepBibli_Plancher.Chape Then
                DepBibli_Plancher._Liste_chape.Insert(j, NouveauMat)
                DepBibli_Plancher.UpdateListe_Chape()
            ElseIf DepBibli_Plancher.Sol Then
                DepBibli_Plancher._Liste_sol.Insert(j, NouveauMat)
                DepBibli_Plancher.UpdateListe_Sol()
            ElseIf DepBibli_Plancher.dalle_plancher Then
                DepBibli_Plancher._Liste_dalle_plancher.Insert(j, NouveauMat)
                DepBibli_Plancher.UpdateListe_dalle_plancher()
            ElseIf DepBibli_Plancher.Iso_plancher Then
                DepBibli_Plancher._Liste_Iso_plancher.Insert(j, NouveauMat)
                DepBibli_Plancher.UpdateListe_iso_plancher()
            ElseIf DepBibli_Plancher.revet_plancher Then
                DepBibli_Plancher._Liste_revet_plancher.Insert(j, NouveauMat)
                DepBibli_Plancher.UpdateListe_revet_plancher()
            End If


            '__________________
            If DepBibli_Plafond.Parement Then
                DepBibli_Plafond._Liste_Parement.Insert(j, NouveauMat)
                DepBibli_Plafond.UpdateListe_Parement()
            ElseIf DepBibli_Plafond.dalle_plafond Then
                DepBibli_Plafond._Liste_Dalle_plafond.Insert(j, NouveauMat)
                DepBibli_Plafond.UpdateListe_dalle_plafond()
            ElseIf DepBibli_Plafond.iso_plafond Then
                DepBibli_Plafond._Liste_Iso_plafond.Insert(j, NouveauMat)
                DepBibli_Plafond.UpdateListe_iso_plafond()
            ElseIf DepBibli_Plafond.revet_plafond Then
                DepBibli_Plafond._Liste_Revet_plafond.Insert(j, NouveauMat)
                DepBibli_Plafond.UpdateListe_revet_plafond()
            End If


            '___________________________________________________________________________________________
            MsgBox("Matériau correctement crée", , "Confirmation")
            ' Selecting index j in the library list box points at the position where the material
            ' was inserted in the underlying list.
            If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
                DepBibli_mur.LB_ListMatériau.SelectedIndex = j
            ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex = j
            ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
                DepBibli_Plafond.LB_ListMatériau.SelectedIndex = j
            End If


            'fermeture de la fenêtre
            Me.Close()

        Else
            'des éléments sont mal renseignés donc génération d'un msg box qui indique l'erreur et le matériau ne peux pas être créer.
            MsgBox("Les valeurs ne sont pas correctement renseignées")
        End If
    End Sub

    ''' <summary>
    ''' Images are picked by the exact text of CB_typemat; a text with no matching Case leaves the
    ''' previous image but still applies the size.
    ''' </summary>
    Private Sub CB_typemat_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_typemat.SelectedIndexChanged
        'génération d'une image qui correspondd à l'élement choisi dans la combobox
        'cas structure
        If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
            Select Case CB_typemat.Text
                Case "bois"
                    PB_mat.Image = My.Resources.mur_bois_vignette
                Case "brique"
                    PB_mat.Image = My.Resources.mur_brique_vignette
                Case "défaut"
                    PB_mat.Image = My.Resources.mur_défaut_vignette
                Case "enduit"
                    PB_mat.Image = My.Resources.mur_enduit_vignette
                Case "enduit2"
                    PB_mat.Image = My.Resources.mur_enduit2_vignette
                Case "isolant"
                    PB_mat.Image = My.Resources.mur_isolant_vignette
                Case "parpaing"
                    PB_mat.Image = My.Resources.mur_parpaing_vignette
                Case "plâtre"
                    PB_mat.Image = My.Resources.mur_platre_vignette
            End Select
            ' Wall thumbnails are drawn tall and narrow (30 by 150 pixels), while floor and
            ' ceiling ones are wide and flat (150 by 30).
            PB_mat.Size = New Size(30, 150)
        ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
            'cas plancher
            Select Case CB_typemat.Text
                Case "dalle"
                    PB_mat.Image = My.Resources.pla_dalle_vignette
                Case "chape"
                    PB_mat.Image = My.Resources.plancher_chape_vignette
                Case "sable"
                    PB_mat.Image = My.Resources.plancher_sable_vignette
                Case "argile"
                    PB_mat.Image = My.Resources.plancher_argile_vignette
                Case "roche"
                    PB_mat.Image = My.Resources.plancher_roche_vignette
                Case "polyuréthane"
                    PB_mat.Image = My.Resources.plancher_polyuréthane_vignette
                Case "polystyrène"
                    PB_mat.Image = My.Resources.plancher_polystyrène_vignette
                Case "caoutchouc"
                    PB_mat.Image = My.Resources.plancher_Caoutchouc_vignette
                Case "laine minérale"
                    ' laine minérale has no floor-specific picture and reuses
                    ' My.Resources.pla_isolant_vignette.
                    PB_mat.Image = My.Resources.pla_isolant_vignette
                Case "fibre de bois"
                    PB_mat.Image = My.Resources.plancher_fibre_de_bois_vignette
                Case "enduit"
                    PB_mat.Image = My.Resources.pla_enduit_vignette
                Case "enduit2"
                    PB_mat.Image = My.Resources.pla_enduit2_vignette
                Case "bois"
                    PB_mat.Image = My.Resources.pla_bois_vignette
                Case "tapis"
                    PB_mat.Image = My.Resources.plancher_tapis_vignette
                Case "plâtre"
                    PB_mat.Image = My.Resources.pla_platre_vignette
                Case "défaut"
                    PB_mat.Image = My.Resources.pla_défaut_vignette

            End Select
            PB_mat.Size = New Size(150, 30)
        ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
            'cas plafond
            Select Case CB_typemat.Text
                Case "bois"
                    PB_mat.Image = My.Resources.pla_bois_vignette
                Case "dalle"
                    PB_mat.Image = My.Resources.pla_dalle_vignette
                Case "défaut"
                    PB_mat.Image = My.Resources.pla_défaut_vignette
                Case "enduit"
                    PB_mat.Image = My.Resources.pla_enduit_vignette
                Case "enduit2"
                    PB_mat.Image = My.Resources.pla_enduit2_vignette
                Case "isolant"
                    PB_mat.Image = My.Resources.pla_isolant_vignette
                Case "plâtre"
                    PB_mat.Image = My.Resources.pla_platre_vignette
                Case "tuile"
                    PB_mat.Image = My.Resources.plafond_tuile_vignette
                Case "ardoise"
                    PB_mat.Image = My.Resources.plafond_ardoise_vignette
            End Select
            PB_mat.Size = New Size(150, 30)
        End If
    End Sub

    ''' <summary>
    ''' Returns a Boolean through a Function with no declared type (so Object), which the caller
    ''' compares with True. Type and name fail only when empty, and lambda fails when IsNumeric
    ''' rejects it. A bad thickness never fails: it is overwritten with "0" in the text box as a
    ''' side effect, so the save stores 0.
    ''' </summary>
    Public Function verifValeurs()
        'cette fonction verifie si les valeurs entrées conviennent
        '###########################################################################################################################################
        'type de matériau
        Dim valeurOK As Boolean = True
        If CB_typemat.Text = "" Then
            valeurOK = False
        End If
        '###########################################################################################################################################
        'nom
        If TXT_nom.Text = "" Then
            valeurOK = False
        End If
        '###########################################################################################################################################
        'lambda
        If TXT_lambda.Text Is Nothing Or IsNumeric(TXT_lambda.Text) = False Then
            valeurOK = False
        End If
        '###########################################################################################################################################
        'Ep_base
        If TXT_EpBase.Text Is Nothing Or IsNumeric(TXT_EpBase.Text) = False Then
            'Epbase non renseigné implique EP_base = 0
            TXT_EpBase.Text = "0"
        End If
        '###########################################################################################################################################

        Return valeurOK
    End Function

    ''' <summary>
    ''' Runs when the box loses focus; "0.035" becomes "0,035", the form that IsNumeric and CDbl
    ''' accept under a comma decimal separator.
    ''' </summary>
    Private Sub TXT_lambda_Validated(sender As Object, e As System.EventArgs) Handles TXT_lambda.Validated
        'remplacement des "." par des "," afin d'éviter que le programme plante
        TXT_lambda.Text = Replace(TXT_lambda.Text, ".", ",")

    End Sub

    Private Sub TXT_EpBase_Validated(sender As Object, e As System.EventArgs) Handles TXT_EpBase.Validated
        'remplacement des "." par des "," afin d'éviter que le programme plante
        TXT_EpBase.Text = Replace(TXT_EpBase.Text, ".", ",")

        'mise à l'échelle de l'image du matériau pour vérifier si la saisi est conforme
        PB_mat.Size = New Size(10, 85)
        ' The picture was just reset to 10 by 85, so an empty or non-numeric entry keeps that
        ' default width.
        Dim num As String = TXT_EpBase.Text
        If num Is Nothing Or IsNumeric(num) = False Then
        ElseIf Val(num) <> 0 Then
            PB_mat.Size = New Size(num * 8, 85)

        End If

    End Sub

    ''' <summary>
    ''' Every click empties the box, including a click made only to place the caret inside existing
    ''' text.
    ''' </summary>
    Private Sub TXT_lambda_click(sender As Object, e As System.EventArgs) Handles TXT_lambda.Click
        TXT_lambda.Text = ""
    End Sub

    Private Sub TXT_EpBase_click(sender As Object, e As System.EventArgs) Handles TXT_EpBase.Click
        TXT_EpBase.Text = ""
    End Sub

    ''' <summary>
    ''' Nothing is inserted on exit; reselecting index j just sets the library list box back to the
    ''' row that was selected when this form loaded.
    ''' </summary>
    Private Sub BT_exit_Click(sender As System.Object, e As System.EventArgs) Handles BT_exit.Click
        'refresh de la listbox "LB_ListMatériau" sur la bibliothèque
        If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
            DepBibli_mur.LB_ListMatériau.SelectedIndex = j
        ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
            DepBibli_Plancher.LB_ListMatériau.SelectedIndex = j
        ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
            DepBibli_Plafond.LB_ListMatériau.SelectedIndex = j
        End If
        Me.Close()
    End Sub
End Class
