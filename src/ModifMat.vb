''' <summary>
''' Edits one material from a library list selected on one of three parent library forms: walls,
''' floors or ceilings. On load it copies the selected entry's label values into a working Matériau
''' and picks the category whose flag is set on a parent form. It fills the type combo with that
''' category's allowed types and searches the category list by name, keeping the match position in j
''' and the parent's selected row in i. The confirm button validates through verifValeurs, writes
''' the fields into the list item at j, calls that category's refresh method on the parent and
''' restores row i. The type combo and the thickness box drive the preview picture, and the exit
''' button only restores the parent selection before closing.
''' </summary>
Public Class ModifMat

    ''' <summary>
    ''' Working copy of the material being edited. The load handler fills it from the parent form's
    ''' detail labels and uses it only to match the entry by name and to prefill the edit fields.
    ''' </summary>
    Dim _MatAModifier As New Matériau
    ''' <summary>
    ''' Position of the edited material inside its category list. The name search in the load
    ''' handler sets it, and the confirm button reuses it as the write target, so the load must run
    ''' before any confirm.
    ''' </summary>
    Dim j As Integer = 0
    ''' <summary>
    ''' Row selected in the parent form's material list box when this form opened. Both the confirm
    ''' button and the exit button put it back on that list box.
    ''' </summary>
    Dim i As Integer = 0

#Region "formload"
    ''' <summary>
    ''' Flags are tested in a fixed order: wall flags before floor flags, and floor before ceiling.
    ''' If flags of two parent forms were set at once, the wall form would win. The first block
    ''' reads the parent's labels, and the second block, in the same order, sets the combo choices
    ''' and locates the entry.
    ''' </summary>
    Private Sub ModifMat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any of the three wall flags makes the wall library form the source of both the selected
        ' row and the displayed values.
        If (DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage) Then
            i = DepBibli_mur.LB_ListMatériau.SelectedIndex()
            ' Values come from the text shown in the parent's detail labels for the selected
            ' entry, not from the list item itself.
            _MatAModifier.TypeMat = DepBibli_mur.LBL_typemat.Text
            _MatAModifier.Nom = DepBibli_mur.LBL_nom.Text
            _MatAModifier.lambda = DepBibli_mur.LBL_lambda.Text
            _MatAModifier.EpBase = DepBibli_mur.LBL_Epbase.Text
            _MatAModifier.Description = DepBibli_mur.LBL_description.Text
        ElseIf (DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher) Then
            ' SelectedIndex is -1 when nothing is selected in the parent list; that value is
            ' stored as is and assigned back later.
            i = DepBibli_Plancher.LB_ListMatériau.SelectedIndex()
            _MatAModifier.TypeMat = DepBibli_Plancher.LBL_typemat.Text
            _MatAModifier.Nom = DepBibli_Plancher.LBL_nom.Text
            _MatAModifier.lambda = DepBibli_Plancher.LBL_lambda.Text
            _MatAModifier.EpBase = DepBibli_Plancher.LBL_Epbase.Text
            _MatAModifier.Description = DepBibli_Plancher.LBL_description.Text
        ElseIf (DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond) Then
            i = DepBibli_Plafond.LB_ListMatériau.SelectedIndex()
            _MatAModifier.TypeMat = DepBibli_Plafond.LBL_typemat.Text
            _MatAModifier.Nom = DepBibli_Plafond.LBL_nom.Text
            _MatAModifier.lambda = DepBibli_Plafond.LBL_lambda.Text
            _MatAModifier.EpBase = DepBibli_Plafond.LBL_Epbase.Text
            _MatAModifier.Description = DepBibli_Plafond.LBL_description.Text
        End If
        ' Restarts the search at the first element, because the field otherwise keeps its value
        ' from an earlier use of the form.
        j = 0
        If DepBibli_mur.Iso_mur Then
            ' The data source fixes which types the user may pick for this category. Assigning
            ' Text then selects the default entry, and selection changes raise
            ' CB_typemat_SelectedIndexChanged, which refreshes the preview picture.
            CB_typemat.DataSource = ({"isolant"})
            CB_typemat.Text = "isolant"
            ' Linear search on Nom that stops at the first item with the same name, so with
            ' duplicate names the earliest one is edited. If nothing matches, j ends equal to
            ' Count and the edit fields are left as they were.
            While j <> DepBibli_mur._Liste_Iso_mur.Count()
                If _MatAModifier.Nom = DepBibli_mur._Liste_Iso_mur.Item(j).Nom Then
                    ' The stored type overrides the default set just above; the default stays only
                    ' when no entry matches by name.
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_mur.StrucPort Then

            ' Load-bearing structure types; parpaing is both the first entry and the default shown
            ' before the search.
            CB_typemat.DataSource = ({"parpaing", "brique", "bois", "défaut"})
            CB_typemat.Text = "parpaing"
            While j <> DepBibli_mur._Liste_StrucPort.Count()
                If _MatAModifier.Nom = DepBibli_mur._Liste_StrucPort.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_mur.Habillage Then
            ' Cladding choices are drawn with the wall thumbnails in the picture handler.
            CB_typemat.DataSource = ({"enduit", "enduit2", "plâtre", "bois", "défaut"})
            CB_typemat.Text = "enduit"
            While j <> DepBibli_mur._Liste_Habillage.Count()
                If _MatAModifier.Nom = DepBibli_mur._Liste_Habillage.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plancher.Chape Then
            ' Single-choice category, so the combo can only offer chape.
            CB_typemat.DataSource = ({"chape"})
            CB_typemat.Text = "chape"
            While j <> DepBibli_Plancher._Liste_chape.Count()
                If _MatAModifier.Nom = DepBibli_Plancher._Liste_chape.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plancher.Sol Then
            ' Soil types; each one has its own floor thumbnail in the picture handler.
            CB_typemat.DataSource = ({"sable", "argile", "roche"})
            CB_typemat.Text = "sable"
            While j <> DepBibli_Plancher._Liste_sol.Count()
                If _MatAModifier.Nom = DepBibli_Plancher._Liste_sol.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plancher.dalle_plancher Then
            ' Floor slab; the picture handler shows the same dalle thumbnail used for ceiling
            ' slabs.
            CB_typemat.DataSource = ({"dalle"})
            CB_typemat.Text = "dalle"
            While j <> DepBibli_Plancher._Liste_dalle_plancher.Count()
                If _MatAModifier.Nom = DepBibli_Plancher._Liste_dalle_plancher.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plancher.Iso_plancher Then
            CB_typemat.DataSource = ({"polyuréthane", "polystyrène", "laine minérale", "fibre de bois"})
            ' The default is laine minérale, the third entry, rather than the first one listed.
            CB_typemat.Text = "laine minérale"
            While j <> DepBibli_Plancher._Liste_Iso_plancher.Count()
                If _MatAModifier.Nom = DepBibli_Plancher._Liste_Iso_plancher.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plancher.revet_plancher Then
            ' Floor covering has the widest choice list, seven types, and each has a floor
            ' thumbnail case.
            CB_typemat.DataSource = ({"enduit", "enduit2", "caoutchouc", "plâtre", "tapis", "bois", "défaut"})
            CB_typemat.Text = "enduit"
            While j <> DepBibli_Plancher._Liste_revet_plancher.Count()
                If _MatAModifier.Nom = DepBibli_Plancher._Liste_revet_plancher.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plafond.Parement Then
            CB_typemat.DataSource = ({"bois", "enduit", "enduit2", "plâtre", "défaut"})

            ' bois is both the first entry and the default here.
            CB_typemat.Text = "bois"
            While j <> DepBibli_Plafond._Liste_Parement.Count()
                If _MatAModifier.Nom = DepBibli_Plafond._Liste_Parement.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While

        ElseIf DepBibli_Plafond.dalle_plafond Then
            CB_typemat.DataSource = ({"dalle"})
            CB_typemat.Text = "dalle"
            While j <> DepBibli_Plafond._Liste_Dalle_plafond.Count()
                If _MatAModifier.Nom = DepBibli_Plafond._Liste_Dalle_plafond.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plafond.iso_plafond Then
            ' Ceiling insulation offers the single isolant type, matching the wall insulation
            ' branch.
            CB_typemat.DataSource = ({"isolant"})
            CB_typemat.Text = "isolant"
            While j <> DepBibli_Plafond._Liste_Iso_plafond.Count()
                If _MatAModifier.Nom = DepBibli_Plafond._Liste_Iso_plafond.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        ElseIf DepBibli_Plafond.revet_plafond Then
            CB_typemat.DataSource = ({"tuile", "ardoise", "défaut"})
            ' The default is ardoise, the second entry, not the first.
            CB_typemat.Text = "ardoise"
            While j <> DepBibli_Plafond._Liste_Revet_plafond.Count()
                If _MatAModifier.Nom = DepBibli_Plafond._Liste_Revet_plafond.Item(j).Nom Then
                    CB_typemat.Text = _MatAModifier.TypeMat
                    TXT_nom.Text = _MatAModifier.Nom
                    TXT_lambda.Text = _MatAModifier.lambda
                    TXT_EpBase.Text = _MatAModifier.EpBase
                    TXT_Description.Text = _MatAModifier.Description
                    Exit While
                Else
                    j = j + 1
                End If
            End While
        End If
    End Sub
#End Region

#Region "Bouton validation modif materiaux"
    ''' <summary>
    ''' Nothing is written unless verifValeurs returns True. On success, the branch is chosen with
    ''' the same flags as in the load handler, and all five edit fields are copied into the list
    ''' item at index j.
    ''' </summary>
    Private Sub BT_MODIF_MAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MODIF_MAT.Click

        ' verifValeurs may also rewrite TXT_EpBase to "0" as a side effect, and that value is the
        ' one copied below.
        If verifValeurs() = True Then
            If DepBibli_mur.Iso_mur Then
                ' Text values are assigned straight to the properties, so any conversion of lambda
                ' and EpBase to the property types happens implicitly here.
                DepBibli_mur._Liste_Iso_mur.Item(j).TypeMat = CB_typemat.Text
                DepBibli_mur._Liste_Iso_mur.Item(j).Nom = TXT_nom.Text
                DepBibli_mur._Liste_Iso_mur.Item(j).lambda = TXT_lambda.Text
                DepBibli_mur._Liste_Iso_mur.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_mur._Liste_Iso_mur.Item(j).Description = TXT_Description.Text
                ' Refreshes the parent from the modified list, then re-selects row i so the parent
                ' shows the same position that was selected when this form opened.
                DepBibli_mur.UpdateListe_Iso_mur()
                DepBibli_mur.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_mur.StrucPort Then
                DepBibli_mur._Liste_StrucPort.Item(j).TypeMat = CB_typemat.Text
                DepBibli_mur._Liste_StrucPort.Item(j).Nom = TXT_nom.Text
                DepBibli_mur._Liste_StrucPort.Item(j).lambda = TXT_lambda.Text
                DepBibli_mur._Liste_StrucPort.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_mur._Liste_StrucPort.Item(j).Description = TXT_Description.Text
                DepBibli_mur.UpdateListe_StrucPort()
                DepBibli_mur.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_mur.Habillage Then
                DepBibli_mur._Liste_Habillage.Item(j).TypeMat = CB_typemat.Text
                DepBibli_mur._Liste_Habillage.Item(j).Nom = TXT_nom.Text
                DepBibli_mur._Liste_Habillage.Item(j).lambda = TXT_lambda.Text
                DepBibli_mur._Liste_Habillage.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_mur._Liste_Habillage.Item(j).Description = TXT_Description.Text
                DepBibli_mur.UpdateListe_Habillage()
                DepBibli_mur.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plancher.Chape Then
                DepBibli_Plancher._Liste_chape.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plancher._Liste_chape.Item(j).Nom = TXT_nom.Text
                DepBibli_Plancher._Liste_chape.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plancher._Liste_chape.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plancher._Liste_chape.Item(j).Description = TXT_Description.Text
                ' Each category has its own refresh method on the parent form, and the branch
                ' calls the one for the list it just edited.
                DepBibli_Plancher.UpdateListe_Chape()
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plancher.Sol Then
                DepBibli_Plancher._Liste_sol.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plancher._Liste_sol.Item(j).Nom = TXT_nom.Text
                DepBibli_Plancher._Liste_sol.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plancher._Liste_sol.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plancher._Liste_sol.Item(j).Description = TXT_Description.Text
                DepBibli_Plancher.UpdateListe_Sol()
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plancher.dalle_plancher Then
                DepBibli_Plancher._Liste_dalle_plancher.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plancher._Liste_dalle_plancher.Item(j).Nom = TXT_nom.Text
                DepBibli_Plancher._Liste_dalle_plancher.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plancher._Liste_dalle_plancher.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plancher._Liste_dalle_plancher.Item(j).Description = TXT_Description.Text
                DepBibli_Plancher.UpdateListe_dalle_plancher()
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plancher.Iso_plancher Then
                DepBibli_Plancher._Liste_Iso_plancher.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plancher._Liste_Iso_plancher.Item(j).Nom = TXT_nom.Text
                DepBibli_Plancher._Liste_Iso_plancher.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plancher._Liste_Iso_plancher.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plancher._Liste_Iso_plancher.Item(j).Description = TXT_Description.Text
                DepBibli_Plancher.UpdateListe_iso_plancher()
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plancher.revet_plancher Then
                DepBibli_Plancher._Liste_revet_plancher.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plancher._Liste_revet_plancher.Item(j).Nom = TXT_nom.Text
                DepBibli_Plancher._Liste_revet_plancher.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plancher._Liste_revet_plancher.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plancher._Liste_revet_plancher.Item(j).Description = TXT_Description.Text
                DepBibli_Plancher.UpdateListe_revet_plancher()
                DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plafond.Parement Then
                DepBibli_Plafond._Liste_Parement.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plafond._Liste_Parement.Item(j).Nom = TXT_nom.Text
                DepBibli_Plafond._Liste_Parement.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plafond._Liste_Parement.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plafond._Liste_Parement.Item(j).Description = TXT_Description.Text
                DepBibli_Plafond.UpdateListe_Parement()
                DepBibli_Plafond.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plafond.iso_plafond Then
                DepBibli_Plafond._Liste_Iso_plafond.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plafond._Liste_Iso_plafond.Item(j).Nom = TXT_nom.Text
                DepBibli_Plafond._Liste_Iso_plafond.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plafond._Liste_Iso_plafond.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plafond._Liste_Iso_plafond.Item(j).Description = TXT_Description.Text
                DepBibli_Plafond.UpdateListe_iso_plafond()
                DepBibli_Plafond.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plafond.dalle_plafond Then
                DepBibli_Plafond._Liste_Dalle_plafond.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plafond._Liste_Dalle_plafond.Item(j).Nom = TXT_nom.Text
                DepBibli_Plafond._Liste_Dalle_plafond.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plafond._Liste_Dalle_plafond.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plafond._Liste_Dalle_plafond.Item(j).Description = TXT_Description.Text
                DepBibli_Plafond.UpdateListe_dalle_plafond()
                DepBibli_Plafond.LB_ListMatériau.SelectedIndex() = i
            ElseIf DepBibli_Plafond.revet_plafond Then
                DepBibli_Plafond._Liste_Revet_plafond.Item(j).TypeMat = CB_typemat.Text
                DepBibli_Plafond._Liste_Revet_plafond.Item(j).Nom = TXT_nom.Text
                DepBibli_Plafond._Liste_Revet_plafond.Item(j).lambda = TXT_lambda.Text
                DepBibli_Plafond._Liste_Revet_plafond.Item(j).EpBase = TXT_EpBase.Text
                DepBibli_Plafond._Liste_Revet_plafond.Item(j).Description = TXT_Description.Text
                DepBibli_Plafond.UpdateListe_revet_plafond()
                DepBibli_Plafond.LB_ListMatériau.SelectedIndex() = i
            End If
            ' The form closes only after a successful write; the failure path keeps it open with
            ' the message so the user can correct the fields.
            Me.Close()
        Else
            MsgBox("les valeurs renseignées ne sont pas correctes")
        End If
    End Sub
#End Region

#Region "choix materiaux"
    ''' <summary>
    ''' Swaps the preview thumbnail and its size to match the chosen type, choosing the thumbnail
    ''' family with the same flag order as elsewhere. Wall images are drawn tall and narrow (30 by
    ''' 150), while floor and ceiling images are wide and flat (150 by 30) at a fixed position. A
    ''' type with no matching Case leaves the previous image in place.
    ''' </summary>
    Private Sub CB_typemat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_typemat.SelectedIndexChanged

        If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
            Select Case CB_typemat.Text

                Case "bois"
                    PB_mat.Image = My.Resources.mur_bois_vignette
                Case "brique"
                    PB_mat.Image = My.Resources.mur_brique_vignette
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
                Case "défaut"
                    PB_mat.Image = My.Resources.mur_défaut_vignette
            End Select
            ' For walls only the size is set, so the picture keeps whatever location it already
            ' had.
            PB_mat.Size = New System.Drawing.Size(30, 150)
        ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
            Select Case CB_typemat.Text
                ' dalle uses the pla_ thumbnail, the same one the ceiling branch shows.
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
                    ' Mineral wool uses the shared pla_ insulation thumbnail rather than a
                    ' plancher_ image.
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
            PB_mat.Size = New System.Drawing.Size(150, 30)
            PB_mat.Location = New System.Drawing.Point(330, 52)
        ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
            Select Case CB_typemat.Text
                Case "bois"
                    PB_mat.Image = My.Resources.pla_bois_vignette
                Case "dalle"
                    PB_mat.Image = My.Resources.pla_dalle_vignette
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
                Case "défaut"
                    PB_mat.Image = My.Resources.pla_défaut_vignette
            End Select
            ' Same geometry as the floor branch, so floor and ceiling previews occupy the same
            ' spot.
            PB_mat.Size = New System.Drawing.Size(150, 30)
            PB_mat.Location = New System.Drawing.Point(330, 52)
        End If
    End Sub
#End Region

#Region "Verifvaleurs"
    ''' <summary>
    ''' Returns True only when a type is shown, a name is entered and lambda is numeric. Thickness
    ''' never makes the check fail: a blank or non-numeric EpBase is replaced by "0", so "abc"
    ''' becomes "0" and the function can still return True.
    ''' </summary>
    Function verifValeurs()
        Dim bool As Boolean
        bool = True

        If CB_typemat.Text = "" Then
            bool = False
        End If
        If TXT_nom.Text = "" Then
            bool = False
        End If
        ' IsNumeric applies the current culture's number format. The Validated handlers below turn
        ' any '.' into ',' when the box is validated.
        If TXT_lambda.Text Is Nothing Or Not IsNumeric(TXT_lambda.Text) Then
            bool = False
        End If
        If TXT_EpBase.Text Is Nothing Or Not IsNumeric(TXT_EpBase.Text) Then
            TXT_EpBase.Text = "0"
        End If
        Return bool
    End Function
#End Region

#Region "validated"
    ''' <summary>
    ''' Normalises the decimal separator to a comma; for example, "0.035" becomes "0,035", which is
    ''' the text later stored in lambda.
    ''' </summary>
    Private Sub TXT_lambda_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_lambda.Validated
        TXT_lambda.Text = Replace(TXT_lambda.Text, ".", ",")
    End Sub

    ''' <summary>
    ''' Resizes the preview so its width follows the typed thickness. The picture is first reset to
    ''' 10 by 85, then widened to the entered value when that value is numeric and Val does not read
    ''' it as zero.
    ''' </summary>
    Private Sub TXT_EpBase_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_EpBase.Validated
        Dim A As String
        TXT_EpBase.Text = Replace(TXT_EpBase.Text, ".", ",")
        PB_mat.Size = New System.Drawing.Size(10, 85)
        A = TXT_EpBase.Text
        ' Val reads only a period as a decimal separator and stops at the comma produced above. So
        ' "20" gives a width of 20, "0,5" reads as 0 and keeps the 10-pixel width, and "12,5"
        ' passes the test before the string is converted implicitly to an integer width.
        If Not (A Is Nothing Or Not IsNumeric(A)) AndAlso Val(A) <> 0 Then
            PB_mat.Size = New System.Drawing.Size(A, 85)
        End If
    End Sub
#End Region

#Region "Click"
    ''' <summary>
    ''' Any click on the box empties it, discarding the current lambda, which must be retyped before
    ''' confirming or validation fails.
    ''' </summary>
    Private Sub TXT_lambda_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_lambda.Click
        TXT_lambda.Text = ""
    End Sub

    ''' <summary>
    ''' Same clearing on click; if the box is left empty, verifValeurs turns it into "0".
    ''' </summary>
    Private Sub TXT_EpBase_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_EpBase.Click
        TXT_EpBase.Text = ""
    End Sub

    ''' <summary>
    ''' Leaves every list untouched. It picks the parent form with the same flag order as the load
    ''' handler, restores that form's selection to i, then closes.
    ''' </summary>
    Private Sub BT_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_exit.Click
        If DepBibli_mur.Iso_mur Or DepBibli_mur.StrucPort Or DepBibli_mur.Habillage Then
            DepBibli_mur.LB_ListMatériau.SelectedIndex() = i
        ElseIf DepBibli_Plancher.Chape Or DepBibli_Plancher.Sol Or DepBibli_Plancher.dalle_plancher Or DepBibli_Plancher.Iso_plancher Or DepBibli_Plancher.revet_plancher Then
            DepBibli_Plancher.LB_ListMatériau.SelectedIndex() = i
        ElseIf DepBibli_Plafond.Parement Or DepBibli_Plafond.dalle_plafond Or DepBibli_Plafond.iso_plafond Or DepBibli_Plafond.revet_plafond Then
            DepBibli_Plafond.LB_ListMatériau.SelectedIndex() = i
        End If
        Me.Close()
    End Sub
#End Region

End Class
