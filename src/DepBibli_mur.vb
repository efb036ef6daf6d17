' Keeps three material lists, Iso_mur, StrucPort and Habillage, loads each from an XML file under
' GlobalVar.bibpath when the form loads, and writes each back when it closes. One list box shows
' the names of the active list, and every handler branches on the three Boolean flags to decide
' which list that is. Selecting a name looks the material up by Nom to fill the detail labels and
' the thumbnail. The arrow, delete and reset buttons change the active list in memory and then
' rebuild the list box from it. The list box keeps the same order as the list, and the index-based
' reselection after a move or deletion depends on that.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class DepBibli_mur
    ''' <summary>
    ''' Holds the add and modify dialogs; each click creates a fresh instance and shows it modally.
    ''' </summary>
    Private _FenetreAjout As AjoutMat
    Private _Fenetremodif As ModifMat
    Private _MatériauEnVisualisation As Matériau
    ''' <summary>
    ''' Backing field for MatériauAide, the temporary slot that scrollhaut and scrollbas use to swap
    ''' two neighbouring materials.
    ''' </summary>
    Private _MatériauAide As Matériau
    ''' <summary>
    ''' The three category lists are what gets serialised to and deserialised from the XML files;
    ''' the properties below return these same fields.
    ''' </summary>
    Public _Liste_Iso_mur As List(Of Matériau)
    Public _Liste_StrucPort As List(Of Matériau)
    Public _Liste_Habillage As List(Of Matériau)
    ''' <summary>
    ''' Category flags: each category button sets exactly one to True, BT_retour and closing set all
    ''' to False, and list operations test them in the order Iso_mur, StrucPort, Habillage.
    ''' </summary>
    Public Iso_mur As Boolean
    Public StrucPort As Boolean
    Public Habillage As Boolean
    Private MatAide As Matériau
    '______________GESTIONS VARIABLES PUBLIQUES G/S____________________'

    Public Property Liste_Iso_mur() As List(Of Matériau)
        Get
            Return Me._Liste_Iso_mur
        End Get
        Set(ByVal value As List(Of Matériau))
            Me._Liste_Iso_mur = value
        End Set
    End Property
    Public Property Liste_StrucPort() As List(Of Matériau)
        Get
            Return Me._Liste_StrucPort
        End Get
        Set(ByVal value As List(Of Matériau))
            Me._Liste_StrucPort = value
        End Set
    End Property
    Public Property Liste_Habillage() As List(Of Matériau)
        Get
            Return Me._Liste_Habillage
        End Get
        Set(ByVal value As List(Of Matériau))
            Me._Liste_Habillage = value
        End Set
    End Property
    ''' <summary>
    ''' Only used as the temporary holder during a swap, so its value between calls has no meaning.
    ''' </summary>
    Private Property MatériauAide() As Matériau
        Get
            Return Me._MatériauAide
        End Get
        Set(ByVal value As Matériau)
            Me._MatériauAide = value
        End Set
    End Property
    '______________________________________________________________________'

    '__________ACTIONS DE CHAGEMENT ET DE FERMETURE DE LA FENETRE_______'

    Private Sub DepBibli_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' The three lists are saved before DepAcceuilMur clears its buttons and runs its three
        ' deserialisation routines; the flags are then reset so no category stays active.
        Serialisation_Iso_mur()
        Serialisation_StrucPort()
        Serialisation_Habillage()
        DepAcceuilMur.effacerButtons_10()
        DepAcceuilMur.Deserialisation_Iso_Interm()
        DepAcceuilMur.Deserialisation_StrucPort_Interm()
        DepAcceuilMur.Deserialisation_Habillage_Interm()
        Iso_mur = False
        StrucPort = False
        Habillage = False

    End Sub

    Private Sub DepBibli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form receives key events before the focused control does.
        Me.KeyPreview = True

        'pour l'ajout de matériau
        _Liste_Iso_mur = New List(Of Matériau)
        ' Empty lists are created before the deserialisation calls below, so a category whose user
        ' file and _ini file are both missing ends up with an empty list rather than Nothing.
        _Liste_StrucPort = New List(Of Matériau)
        _Liste_Habillage = New List(Of Matériau)
        MatériauAide = New Matériau

        'page de garde de la bibliothèque
        BT_Iso.Visible = True
        BT_StrucPort.Visible = True
        BT_Habillage.Visible = True
        ' The arrows, edit buttons and list box stay hidden on the cover page until a category
        ' button is clicked.
        BT_UP.Visible = False
        BT_DOWN.Visible = False

        BT_NOUVEAU_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        BT_retour.Visible = False
        BT_Réinitialiser.Visible = False
        LB_ListMatériau.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        ' We cache toutes les infos sur la droite pour la lisibilité
        LBL_nom.Visible = False
        Label_1.Visible = False
        Label_2.Visible = False
        Label_3.Visible = False
        Label_4.Visible = False
        Label_5.Visible = False
        Label_6.Visible = False
        Label_7.Visible = False


        'On vide les labels pour pas qu'ils apparaissent au premier affichage
        LBL_typemat.Text = ""
        LBL_nom.Text = ""
        LBL_lambda.Text = ""
        LBL_Epbase.Text = ""
        LBL_description.Text = ""

        'on charge les différentes listes de matériaux isolants
        Deserialisation_Iso_mur()
        Deserialisation_StrucPort()
        Deserialisation_Habillage()

        ' Each UpdateListe call clears and refills the same list box, so after these three calls
        ' it holds the Habillage names; it stays hidden until a category button rebuilds it for
        ' the chosen list.
        UpdateListe_Iso_mur()
        UpdateListe_StrucPort()
        UpdateListe_Habillage()


    End Sub

    '________________________________________________________________________________________________________________________'


    '-----------------------------------------------------SUITE A UN CLICK---------------------------------------------------------'

    Private Sub LB_ListMatériau_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_ListMatériau.SelectedIndexChanged
        'à chaque clic on ajuste les informations à droite et à gauche
        affMatSelec()
        'on rajoute une gestion des affichages des flèches servant à déplacer les matériaux dans la liste _________________________-
        If LB_ListMatériau.SelectedIndex <= 0 Then
            ' The up arrow is hidden at index 0 (first item) and at -1 (no selection), which keeps
            ' scrollhaut from swapping with a position before the start of the list.
            BT_UP.Visible = False
        Else
            BT_UP.Visible = True
        End If
        ' The down arrow is hidden when the selected name equals the Nom of the last material in
        ' the active list, so scrollbas is only reached with a successor to swap with.
        If Iso_mur Then
            If Liste_Iso_mur(Liste_Iso_mur.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf StrucPort Then
            If Liste_StrucPort(Liste_StrucPort.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf Habillage Then
            If Liste_Habillage(Liste_Habillage.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        End If
        Label_1.Visible = True
        Label_2.Visible = True
        Label_3.Visible = True
        Label_4.Visible = True
        Label_5.Visible = True
        Label_6.Visible = True
        Label_7.Visible = True
    End Sub

    '________________FONCTIONS DE GESTIONS LISTE ___________________'

    'ici on regroupe toutes les fonctions de déplacement et de gestion des listes elles sont de type public et peuvent donc être appelées par la fenetre principale
    'de mur

    Public Function scrollhaut()
        ' Moves the selected material one place up: it finds the material by name, swaps it with
        ' its predecessor, rebuilds the list box and reselects it at its new index. It expects the
        ' selection not to be first; the SelectedIndexChanged handler hides BT_UP in that case.
        If LB_ListMatériau.SelectedItem Is Nothing Then
        Else
            ' The loop does not stop after the swap, but the moved material now sits at i-1,
            ' behind the counter, so it is not matched again. Example: with A,B,C and B selected,
            ' the match at i=1 gives B,A,C and B is reselected at index 0.
            Dim i As Integer = 0
            If Iso_mur Then
                While i <> Liste_Iso_mur.Count
                    If Liste_Iso_mur(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_Iso_mur(i)
                        Liste_Iso_mur(i) = Liste_Iso_mur(i - 1)
                        Liste_Iso_mur(i - 1) = MatériauAide
                        UpdateListe_Iso_mur()
                        ' Reselecting raises SelectedIndexChanged again, which refreshes the
                        ' detail labels and the arrow visibility for the new position.
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i - 1)
                    End If
                    i = i + 1
                End While
            ElseIf StrucPort Then
                While i <> Liste_StrucPort.Count
                    If Liste_StrucPort(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_StrucPort(i)
                        Liste_StrucPort(i) = Liste_StrucPort(i - 1)
                        Liste_StrucPort(i - 1) = MatériauAide
                        UpdateListe_StrucPort()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i - 1)
                    End If
                    i = i + 1
                End While
            ElseIf Habillage Then
                While i <> Liste_Habillage.Count
                    If Liste_Habillage(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_Habillage(i)
                        Liste_Habillage(i) = Liste_Habillage(i - 1)
                        Liste_Habillage(i - 1) = MatériauAide
                        UpdateListe_Habillage()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i - 1)
                    End If
                    i = i + 1
                End While
            End If
        End If
        Return Nothing
    End Function
    Public Function scrollbas()
        ' Moves the selected material one place down by swapping it with its successor, then
        ' rebuilds the list box and reselects it at i+1. The Exit While stops the loop once the
        ' swap is done, so the material is not moved a second time.
        If LB_ListMatériau.SelectedItem Is Nothing Then
        Else
            Dim i As Integer = 0
            If Iso_mur Then
                ' The Count+1 bound is never reached in normal use, because the match with a
                ' successor exits first. With A,B,C and B selected, the match at i=1 gives A,C,B,
                ' and index 2 is reselected.
                While i <> Liste_Iso_mur.Count + 1
                    If Liste_Iso_mur(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_Iso_mur(i)
                        Liste_Iso_mur(i) = Liste_Iso_mur(i + 1)
                        Liste_Iso_mur(i + 1) = MatériauAide
                        UpdateListe_Iso_mur()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i + 1)
                        Exit While
                    End If
                    i = i + 1
                End While
            ElseIf StrucPort Then
                While i <> Liste_StrucPort.Count + 1
                    If Liste_StrucPort(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_StrucPort(i)
                        Liste_StrucPort(i) = Liste_StrucPort(i + 1)
                        Liste_StrucPort(i + 1) = MatériauAide
                        UpdateListe_StrucPort()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i + 1)
                        Exit While
                    End If
                    i = i + 1
                End While
            ElseIf Habillage Then
                While i <> Liste_Habillage.Count + 1
                    If Liste_Habillage(i).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = Liste_Habillage(i)
                        Liste_Habillage(i) = Liste_Habillage(i + 1)
                        Liste_Habillage(i + 1) = MatériauAide
                        UpdateListe_Habillage()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(i + 1)
                        Exit While
                    End If
                    i = i + 1
                End While
            End If
        End If
        Return Nothing
    End Function

    '________________GESTION DES LISTES ________________'

    Public Sub UpdateListe_Iso_mur()
        ' Rebuilds the list box from the list in list order, so list box index n always names list
        ' element n; deletion and the arrow moves rely on this match.
        LB_ListMatériau.Items.Clear()
        Dim i As Integer = 0
        While i <> Liste_Iso_mur.Count
            LB_ListMatériau.Items.Add(Liste_Iso_mur(i).Nom)
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Replaces the in-memory list only when one of the two files exists; otherwise the empty list
    ''' created in Load is kept.
    ''' </summary>
    Private Sub Deserialisation_Iso_mur()
        'vérification de l'existence du fichier
        If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Iso_mur.xml") Or System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Iso_mur_ini.xml") Then
            Dim serial As XmlSerializer
            ' The user file Bibli_Iso_mur.xml is preferred, and the _ini file is read only when
            ' the user file is missing. The stream is released at End Using, so the file is free
            ' for the save on closing.
            Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & If(File.Exists(GlobalVar.bibpath & "\Bibli_Iso_mur.xml"), "\Bibli_Iso_mur.xml", "\Bibli_Iso_mur_ini.xml"))
            serial = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_Iso_mur = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' File.Create truncates or creates the user file, so the whole current list replaces its
    ''' previous content. The _ini file is never written here, so it stays available for
    ''' BT_Réinitialiser.
    ''' </summary>
    Private Sub Serialisation_Iso_mur()
        Dim ecrivain As FileStream = System.IO.File.Create(GlobalVar.bibpath & "\Bibli_Iso_mur.xml")
        Dim serial = New XmlSerializer(GetType(List(Of Matériau)))
        serial.Serialize(ecrivain, Liste_Iso_mur)
        ' Closing flushes the XML to disk and releases the file so a later load can open it.
        ecrivain.Close()
    End Sub

    ''' <summary>
    ''' Same rebuild as UpdateListe_Iso_mur, applied to the StrucPort list.
    ''' </summary>
    Public Sub UpdateListe_StrucPort()
        LB_ListMatériau.Items.Clear()
        Dim i As Integer = 0
        While i <> Liste_StrucPort.Count
            LB_ListMatériau.Items.Add(Liste_StrucPort(i).Nom)
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Reads Bibli_StrucPort.xml when present, otherwise Bibli_StrucPort_ini.xml; with neither
    ''' file, the list keeps its current content.
    ''' </summary>
    Private Sub Deserialisation_StrucPort()
        'vérification de l'existence du fichier
        If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_StrucPort.xml") Or System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_StrucPort_ini.xml") Then
            Dim serial As XmlSerializer
            Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & If(File.Exists(GlobalVar.bibpath & "\Bibli_StrucPort.xml"), "\Bibli_StrucPort.xml", "\Bibli_StrucPort_ini.xml"))
            serial = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_StrucPort = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Bibli_StrucPort.xml with the current StrucPort list; the _ini file is left
    ''' untouched.
    ''' </summary>
    Private Sub Serialisation_StrucPort()
        Dim ecrivain As FileStream = System.IO.File.Create(GlobalVar.bibpath & "\Bibli_StrucPort.xml")
        Dim serial = New XmlSerializer(GetType(List(Of Matériau)))
        serial.Serialize(ecrivain, Liste_StrucPort)
        ecrivain.Close()
    End Sub
    ''' <summary>
    ''' Same rebuild as UpdateListe_Iso_mur, applied to the Habillage list.
    ''' </summary>
    Public Sub UpdateListe_Habillage()
        LB_ListMatériau.Items.Clear()
        Dim i As Integer = 0
        While i <> Liste_Habillage.Count
            LB_ListMatériau.Items.Add(Liste_Habillage(i).Nom)
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Reads Bibli_Habillage.xml when present, otherwise Bibli_Habillage_ini.xml; with neither
    ''' file, the list keeps its current content.
    ''' </summary>
    Private Sub Deserialisation_Habillage()
        'vérification de l'existence du fichier
        If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Habillage.xml") Or System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Habillage_ini.xml") Then
            Dim serial As XmlSerializer
            Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & If(File.Exists(GlobalVar.bibpath & "\Bibli_Habillage.xml"), "\Bibli_Habillage.xml", "\Bibli_Habillage_ini.xml"))
            serial = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_Habillage = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Bibli_Habillage.xml with the current Habillage list; the _ini file is left
    ''' untouched.
    ''' </summary>
    Private Sub Serialisation_Habillage()
        Dim ecrivain As FileStream = System.IO.File.Create(GlobalVar.bibpath & "\Bibli_Habillage.xml")
        Dim serial = New XmlSerializer(GetType(List(Of Matériau)))
        serial.Serialize(ecrivain, Liste_Habillage)
        ecrivain.Close()
    End Sub

    '_________________________ACTION SUR LES MATERIAUX_________________________________'


    Private Sub LBL_typemat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBL_typemat.TextChanged

        ' Runs whenever affMatSelec or the delete handler sets LBL_typemat.Text. A type that
        ' matches no case, including the empty string set after a deletion, leaves the previous
        ' image in place.
        Select Case LBL_typemat.Text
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
        ' The size is reset on every text change, whichever branch was taken.
        PB_mat.Size = New System.Drawing.Size(30, 130)

    End Sub

    '_________________________________BOUTONS DE GESTION DES MATERIAUX________________________________________'

    ' bouton permettant d'ajouter un nouveau matériau à la bibliothèque

    Private Sub BT_NOUVEAU_MAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_NOUVEAU_MAT.Click
        'la fenetre d'ajout de materiau est activée

        If Iso_mur Then
            ' Each category is capped at 27 materials, and the check happens before the dialog
            ' opens. ShowDialog is modal, so this handler resumes only after the dialog closes,
            ' and the list box is not rebuilt here.
            If Liste_Iso_mur.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        ' These are separate If blocks rather than ElseIf, but the category buttons set only one
        ' flag, so at most one dialog opens per click.
        If StrucPort Then
            If Liste_StrucPort.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If
        If Habillage Then
            If Liste_Habillage.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the modify dialog modally; nothing is passed to it here, and the list box is not
    ''' rebuilt afterwards.
    ''' </summary>
    Private Sub BT_MAJ__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MAJ_MAT.Click
        'modifie les paramètres de l'objet courant
        _Fenetremodif = New ModifMat
        _Fenetremodif.ShowDialog()

    End Sub


    'bouton permettant de supprimer une entrée de la base de données

    Private Sub BT_SUPPRM_MAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SUPPRM_MAT.Click

        ' The guard counts list box items, so the active category always keeps at least one
        ' material.
        If LB_ListMatériau.Items.Count = 1 Then
            MsgBox("Attention, vous devez avoir au moins un élément dans votre bibliothèque")
        Else
            If LB_ListMatériau.SelectedItem Is Nothing Then Exit Sub
            ' The selected index is kept so the "No" branch can restore the same selection.
            Dim index As Integer = LB_ListMatériau.SelectedIndex
            Dim reponse As Integer = MsgBox("Etes vous certain de vouloir supprimer ce matériau ?", MsgBoxStyle.YesNo, "Confirmation")
            ' index is reset and reused as the loop counter, so after the removal it holds the
            ' position of the removed material.
            If reponse = MsgBoxResult.Yes Then
                index = 0
                If Iso_mur Then
                    While index <> Liste_Iso_mur.Count
                        If Liste_Iso_mur(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            'ON SUPPRIME
                            Liste_Iso_mur.Remove(Liste_Iso_mur(index))
                            Exit While
                        End If
                        index = index + 1
                    End While
                ElseIf StrucPort Then
                    While index <> Liste_StrucPort.Count
                        If Liste_StrucPort(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            'ON SUPPRIME
                            Liste_StrucPort.Remove(Liste_StrucPort(index))
                            Exit While
                        End If
                        index = index + 1
                    End While
                ElseIf Habillage Then
                    While index <> Liste_Habillage.Count
                        If Liste_Habillage(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            'ON SUPPRIME
                            Liste_Habillage.Remove(Liste_Habillage(index))
                            Exit While
                        End If
                        index = index + 1
                    End While
                End If
                ' Clearing LBL_typemat triggers its TextChanged handler, but no case matches the
                ' empty string, so the thumbnail is not changed.
                LBL_typemat.Text = ""
                LBL_nom.Text = ""
                LBL_lambda.Text = ""
                LBL_Epbase.Text = ""
                LBL_description.Text = ""
            Else
                ' When the user answers No, nothing is removed and index still holds the original
                ' selection.
                LB_ListMatériau.SelectedIndex = index
            End If
            ' The list box is rebuilt on both answers, which drops the selection before it is set
            ' again below.
            If Iso_mur Then
                UpdateListe_Iso_mur()
            ElseIf StrucPort Then
                UpdateListe_StrucPort()
            ElseIf Habillage Then
                UpdateListe_Habillage()
            End If
            ' Reselection after a removal: removing the last item (index = Count) selects the new
            ' last item, and otherwise the item that moved into the removed slot is selected.
            ' Example: deleting index 4 of 5 leaves Count 4, so index 3 is selected; deleting
            ' index 2 selects the former index 3, now at 2.
            If Iso_mur Then
                If Liste_Iso_mur.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                Else
                    If Liste_Iso_mur.Count = index Then
                        LB_ListMatériau.SelectedIndex = index - 1
                    Else
                        LB_ListMatériau.SelectedIndex = index
                    End If
                End If
            ElseIf StrucPort Then
                If Liste_StrucPort.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                Else
                    If Liste_StrucPort.Count = index Then
                        LB_ListMatériau.SelectedIndex = index - 1
                    Else
                        LB_ListMatériau.SelectedIndex = index
                    End If
                End If
            ElseIf Habillage Then
                If Liste_Habillage.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                Else
                    If Liste_Habillage.Count = index Then
                        LB_ListMatériau.SelectedIndex = index - 1
                    Else
                        LB_ListMatériau.SelectedIndex = index
                    End If
                End If
            End If
        End If

    End Sub

    Public Function affMatSelec()
        ' With no selection (-1) the method does nothing; otherwise it shows every detail control
        ' and fills it from the matching material.
        If LB_ListMatériau.SelectedIndex = -1 Then
        Else
            BT_SUPPRM_MAT.Visible = True
            BT_MAJ_MAT.Visible = True
            BT_Réinitialiser.Visible = True

            PB_mat.Visible = True
            LBL_nom.Visible = True
            LBL_typemat.Visible = True
            LBL_Epbase.Visible = True
            LBL_lambda.Visible = True
            LBL_description.Visible = True
            Label_1.Visible = True
            Label_2.Visible = True
            Label_3.Visible = True
            Label_4.Visible = True
            Label_5.Visible = True
            Label_6.Visible = True
            Label_7.Visible = True

            Dim index As Integer = 0

            ' The material is found by its Nom, and the first match wins. Setting LBL_typemat.Text
            ' here also updates the thumbnail through its TextChanged handler.
            If Iso_mur Then
                index = 0
                While index <> Liste_Iso_mur.Count
                    If Liste_Iso_mur(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = Liste_Iso_mur(index).Nom
                        LBL_lambda.Text = Liste_Iso_mur(index).lambda
                        LBL_typemat.Text = Liste_Iso_mur(index).TypeMat
                        LBL_description.Text = Liste_Iso_mur(index).Description
                        LBL_Epbase.Text = Liste_Iso_mur(index).Epbase

                        Exit While
                    End If
                    index = index + 1
                End While
            ElseIf StrucPort Then
                index = 0

                While index <> Liste_StrucPort.Count
                    If Liste_StrucPort(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = Liste_StrucPort(index).Nom
                        LBL_lambda.Text = Liste_StrucPort(index).lambda
                        LBL_typemat.Text = Liste_StrucPort(index).TypeMat
                        LBL_description.Text = Liste_StrucPort(index).Description
                        LBL_Epbase.Text = Liste_StrucPort(index).Epbase
                        Exit While
                    End If
                    index = index + 1
                End While
            ElseIf Habillage Then
                index = 0
                While index <> Liste_Habillage.Count
                    If Liste_Habillage(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = Liste_Habillage(index).Nom
                        LBL_lambda.Text = Liste_Habillage(index).lambda
                        LBL_typemat.Text = Liste_Habillage(index).TypeMat
                        LBL_description.Text = Liste_Habillage(index).Description
                        LBL_Epbase.Text = Liste_Habillage(index).Epbase
                        Exit While
                    End If
                    index = index + 1
                End While
            End If
        End If
        Return Nothing
    End Function


    '_______________________BOUTONS DE GESTION DE LA FENETRE__________________________________________'

    Private Sub BT_Iso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Iso.Click
        ' Switches from the cover page to the Iso_mur list. The arrows, modify and delete buttons
        ' stay hidden until a material is selected and affMatSelec or the selection handler shows
        ' them.
        Iso_mur = True
        StrucPort = False
        Habillage = False
        BT_DOWN.Visible = False
        BT_UP.Visible = False

        BT_Réinitialiser.Visible = True

        BT_Iso.Visible = False
        BT_StrucPort.Visible = False
        BT_Habillage.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        BT_NOUVEAU_MAT.Visible = True

        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False

        ' Refills the shared list box with Iso_mur names; there is no selection yet, so the detail
        ' labels keep whatever they last showed.
        UpdateListe_Iso_mur()


    End Sub

    ''' <summary>
    ''' Same switch as BT_Iso_Click, with StrucPort as the only active flag.
    ''' </summary>
    Private Sub BT_StrucPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_StrucPort.Click
        Iso_mur = False
        StrucPort = True
        Habillage = False
        BT_DOWN.Visible = False
        BT_UP.Visible = False

        BT_Réinitialiser.Visible = True

        BT_Iso.Visible = False
        BT_StrucPort.Visible = False
        BT_Habillage.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False


        BT_NOUVEAU_MAT.Visible = True

        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False

        UpdateListe_StrucPort()
    End Sub

    ''' <summary>
    ''' Same switch as BT_Iso_Click, with Habillage as the only active flag.
    ''' </summary>
    Private Sub BT_Habillage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Habillage.Click
        Iso_mur = False
        StrucPort = False
        Habillage = True
        BT_DOWN.Visible = False
        BT_UP.Visible = False

        BT_Réinitialiser.Visible = True

        BT_Iso.Visible = False
        BT_StrucPort.Visible = False
        BT_Habillage.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        BT_NOUVEAU_MAT.Visible = True
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False


        UpdateListe_Habillage()
    End Sub

    ''' <summary>
    ''' Returns to the cover page. All flags are cleared so no list operation acts until a category
    ''' is chosen again.
    ''' </summary>
    Private Sub BT_retour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_retour.Click
        Iso_mur = False
        StrucPort = False
        Habillage = False
        BT_DOWN.Visible = False
        BT_UP.Visible = False

        BT_Réinitialiser.Visible = False
        BT_Iso.Visible = True
        BT_StrucPort.Visible = True
        BT_Habillage.Visible = True
        LB_ListMatériau.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        ' Emptying the list box removes any selection, so a stale name cannot be matched after the
        ' next category is chosen.
        LB_ListMatériau.Items.Clear()
        BT_NOUVEAU_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        BT_retour.Visible = False
        BT_Réinitialiser.Visible = False
        LBL_typemat.Visible = False
        LBL_nom.Visible = False
        LBL_lambda.Visible = False
        LBL_Epbase.Visible = False
        LBL_description.Visible = False
        PB_mat.Visible = False
        LBL_titre.Visible = True

        Label_1.Visible = False
        Label_2.Visible = False
        Label_3.Visible = False
        Label_4.Visible = False
        Label_5.Visible = False
        Label_6.Visible = False
        Label_7.Visible = False
    End Sub


    ''' <summary>
    ''' Reloads the active list from its _ini file after confirmation. The change stays in memory
    ''' only until closing writes it to the user file.
    ''' </summary>
    Private Sub BT_Réinitialiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Réinitialiser.Click
        'permet de retrouver la liste initiale
        If Iso_mur Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") <> MsgBoxResult.Yes Then Exit Sub
            ' If the _ini file is missing, the list keeps its current content, but the list box is
            ' still rebuilt.
            If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Iso_mur_ini.xml") Then
                Dim serial As XmlSerializer
                Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & "\Bibli_Iso_mur_ini.xml")
                serial = New XmlSerializer(GetType(List(Of Matériau)))
                _Liste_Iso_mur = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
                End Using
            End If
            UpdateListe_Iso_mur()
        ElseIf StrucPort Then
            If MsgBox("Attention, toute modification apportée à la liste sera perdue", MsgBoxStyle.YesNo, "Confirmation") <> MsgBoxResult.Yes Then Exit Sub
            If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_StrucPort_ini.xml") Then
                Dim serial As XmlSerializer
                Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & "\Bibli_StrucPort_ini.xml")
                serial = New XmlSerializer(GetType(List(Of Matériau)))
                _Liste_StrucPort = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
                End Using
            End If
            UpdateListe_StrucPort()
        ElseIf Habillage Then
            If MsgBox("Attention, toute modification apportée à la liste sera perdue", MsgBoxStyle.YesNo, "Confirmation") <> MsgBoxResult.Yes Then Exit Sub
            If System.IO.File.Exists(GlobalVar.bibpath & "\Bibli_Habillage_ini.xml") Then
                Dim serial As XmlSerializer
                Using lecteur As Stream = File.OpenRead(GlobalVar.bibpath & "\Bibli_Habillage_ini.xml")
                serial = New XmlSerializer(GetType(List(Of Matériau)))
                _Liste_Habillage = CType(serial.Deserialize(XmlReader.Create(lecteur)), List(Of Matériau))
                End Using
            End If
            UpdateListe_Habillage()
        End If
        ' The rebuilt list has no selection: nothing to delete or modify until a material is
        ' picked again.
        BT_SUPPRM_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
    End Sub

    Private Sub BT_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_UP.Click
        ' Moves the selected material up in the active list; the arrow is hidden whenever this
        ' would start at the first item.
        scrollhaut()
    End Sub

    Private Sub BT_DOWN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DOWN.Click
        ' Moves the selected material down in the active list; the arrow is hidden when the last
        ' material is selected.
        scrollbas()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Closing raises FormClosing, which saves all three lists before the window goes away.
        Me.Close()
    End Sub
End Class
