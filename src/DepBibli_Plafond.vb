''' <summary>
''' Manages four ceiling material libraries, each a List(Of Matériau) stored as XML under bibpath,
''' through one shared list box that shows whichever library the four Boolean flags select. Load
''' reads every library from its user file, or from its _ini default when there is none. The library
''' buttons set exactly one flag and fill the list box with that list's names in list order, so a
''' list box index is also a list index. Selection, deletion and the up and down moves look entries
''' up by Nom, change the list, then rebuild the list box from it. Edits stay in memory until the
''' form closes, when all four lists are written back before DepAcceuilPlafond's
''' Deserialisation_*_Interm methods are called.
''' </summary>
Public Class DepBibli_Plafond
    ''' <summary>
    ''' Holds the last add dialog, created anew on each permitted BT_NOUVEAU_MAT click and shown
    ''' modally.
    ''' </summary>
    Private _FenetreAjout As AjoutMat
    ''' <summary>
    ''' Holds the last ModifMat dialog, created anew on each BT_MAJ_MAT click.
    ''' </summary>
    Private _Fenetremodif As ModifMat
    Private _MatériauEnVisualisation As Matériau

    ''' <summary>
    ''' Backing field of MatériauAide, the temporary slot used while BT_UP_Click and BT_DOWN_Click
    ''' swap two neighbouring entries.
    ''' </summary>
    Private _MatériauAide As Matériau

    ''' <summary>
    ''' The four libraries. Deserialisation and reset replace each list object outright, so a
    ''' reference taken earlier stops tracking the form's data; read the field or property at the
    ''' time of use. Their order is the order shown in the list box and the order written to XML.
    ''' </summary>
    Public _Liste_Parement As List(Of Matériau)
    Public _Liste_Dalle_plafond As List(Of Matériau)
    Public _Liste_Iso_plafond As List(Of Matériau)
    Public _Liste_Revet_plafond As List(Of Matériau)

    ' Variables Boolean de choix entre Matériaux.
    Public Parement As Boolean
    ''' <summary>
    ''' At most one of the four flags is True at a time: each library button sets its own and clears
    ''' the rest, while BT_retour_Click and form closing clear all four. The list box, add, delete,
    ''' reset and move handlers choose their list from these flags, so with all of them False they
    ''' touch no list.
    ''' </summary>
    Public dalle_plafond As Boolean
    Public iso_plafond As Boolean
    Public revet_plafond As Boolean

    ' Accesseurs propres au formulaire :
    Private MatAide As Matériau


    ' Accesseurs.
    Public Property Liste_Parement() As List(Of Matériau)
        Get
            Return _Liste_Parement
        End Get
        Set(ByVal value As List(Of Matériau))
            _Liste_Parement = value
        End Set
    End Property

    Public Property Liste_dalle_plafond() As List(Of Matériau)
        Get
            Return _Liste_Dalle_plafond
        End Get
        Set(ByVal value As List(Of Matériau))
            _Liste_Dalle_plafond = value
        End Set
    End Property

    Public Property Liste_iso_plafond() As List(Of Matériau)
        Get
            Return _Liste_Iso_plafond
        End Get
        Set(ByVal value As List(Of Matériau))
            _Liste_Iso_plafond = value
        End Set
    End Property

    Public Property Liste_revet_plafond() As List(Of Matériau)
        Get
            Return _Liste_Revet_plafond
        End Get
        Set(ByVal value As List(Of Matériau))
            _Liste_Revet_plafond = value
        End Set
    End Property

    ''' <summary>
    ''' Private wrapper over _MatériauAide; the swaps in the move handlers assign through it.
    ''' </summary>
    Private Property MatériauAide() As Matériau
        Get
            Return _MatériauAide
        End Get
        Set(ByVal value As Matériau)
            _MatériauAide = value
        End Set
    End Property

    ''' <summary>
    ''' Saves all four lists, edited or not, before handing over to DepAcceuilPlafond. A library
    ''' never opened in this session is therefore still rewritten from what Load read, and if Load
    ''' had fallen back to the _ini file, the user file now exists with that content. Clearing the
    ''' flags at the end means a reopened instance starts with no library selected.
    ''' </summary>
    Private Sub Dép_Bibli_Plafond_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Call Serialisation_Parement()
        Call Serialisation_dalle_plafond()
        Call Serialisation_iso_plafond()
        Call Serialisation_revet_plafond()
        DepAcceuilPlafond.effacerButtons_10()
        DepAcceuilPlafond.Deserialisation_Parement_Interm()
        DepAcceuilPlafond.Deserialisation_Dalle_Interm()
        DepAcceuilPlafond.Deserialisation_Iso_Interm()
        DepAcceuilPlafond.Deserialisation_Revet_Interm()
        Parement = False
        dalle_plafond = False
        iso_plafond = False
        revet_plafond = False

    End Sub

    ''' <summary>
    ''' The four lists are created empty before deserialising. If a user XML file is missing, its
    ''' list is read from the default _ini file.
    ''' </summary>
    Private Sub Dép_Bibli_Plafond_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists start empty so that, when neither the user file nor the _ini file exists, the
        ' library is an empty list rather than Nothing and the UpdateListe loops run zero times.
        _Liste_Parement = New List(Of Matériau)
        _Liste_Dalle_plafond = New List(Of Matériau)
        _Liste_Iso_plafond = New List(Of Matériau)
        _Liste_Revet_plafond = New List(Of Matériau)

        ' Placeholder only; each swap overwrites it with an entry of the list being reordered.
        MatériauAide = New Matériau()

        ' Starts on the menu view: the four library buttons are shown, while the list box, detail
        ' labels and action buttons are hidden.
        BT_Parement.Visible = True
        BT_Dalle.Visible = True
        BT_Iso.Visible = True
        BT_Revet.Visible = True
        Label_1.Visible = False
        Label_2.Visible = False
        Label_3.Visible = False
        Label_4.Visible = False
        Label_5.Visible = False
        Label_6.Visible = False
        Label_7.Visible = False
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
        LBL_nom.Visible = False
        LBL_typemat.Text = ""
        LBL_nom.Text = ""
        LBL_lambda.Text = ""
        LBL_Epbase.Text = ""
        LBL_description.Text = ""
        ' Each UpdateListe call clears the list box first, so after these four calls only the
        ' revet_plafond names remain. The list box is hidden at this point, and each library
        ' button refills it with its own list.
        Deserialisation_Parement()
        Deserialisation_dalle_plafond()
        Deserialisation_iso_plafond()
        Deserialisation_revet_plafond()
        UpdateListe_Parement()
        UpdateListe_dalle_plafond()
        UpdateListe_iso_plafond()
        UpdateListe_revet_plafond()
    End Sub

    ''' <summary>
    ''' Runs whenever the selection changes, including when a rebuild clears a selected list box or
    ''' when code sets SelectedIndex or SelectedItem, so every reselection in this form passes
    ''' through here and resets UP and DOWN.
    ''' </summary>
    Private Sub LB_ListMatériau_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_ListMatériau.SelectedIndexChanged
        affMatSelec()

        ' Hiding BT_UP at index 0 is what keeps BT_UP_Click from reading index -1. With no
        ' selection (-1) it is hidden too.
        If LB_ListMatériau.SelectedIndex <= 0 Then
            BT_UP.Visible = False
        Else
            BT_UP.Visible = True
        End If

        ' BT_DOWN is hidden when the selected name equals the last entry's name, which keeps
        ' BT_DOWN_Click from swapping with a position past the end. Example: with A, B, C,
        ' selecting C hides it and selecting B shows it.
        If Parement = True Then
            If _Liste_Parement(_Liste_Parement.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf dalle_plafond = True Then
            If _Liste_Dalle_plafond(_Liste_Dalle_plafond.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf iso_plafond = True Then
            If _Liste_Iso_plafond(_Liste_Iso_plafond.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf revet_plafond = True Then
            If _Liste_Revet_plafond(_Liste_Revet_plafond.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        End If
    End Sub

    'Alimentation de la DropDownList avec les matériaux préalablement sélectionnés
    Sub UpdateListe_Parement()
        ' Rebuilds the list box from the list in order, adding only Nom, so list box index i names
        ' list entry i; deletion and the move buttons rely on that. Clearing the items drops any
        ' selection.
        LB_ListMatériau.Items.Clear()
        Dim I As Integer
        Do Until I = _Liste_Parement.Count
            LB_ListMatériau.Items.Add(_Liste_Parement(I).Nom)
            I += 1
        Loop
    End Sub

    ''' <summary>
    ''' Reads the user file, or the default _ini file while there is none. On success the
    ''' list object is replaced, not refilled, so any reference held to the old list no longer
    ''' matches what is saved.
    ''' </summary>
    Private Sub Deserialisation_Parement()
        ' Reads only when at least one of the two files exists; otherwise the list keeps its
        ' current contents, the empty list after Load.
        If IO.File.Exists(bibpath & "\Bibli_Parement.xml") Or IO.File.Exists(bibpath & "\Bibli_Parement_ini.xml") Then
            Using Flux As IO.Stream = IO.File.OpenRead(bibpath & If(IO.File.Exists(bibpath & "\Bibli_Parement.xml"), "\Bibli_Parement.xml", "\Bibli_Parement_ini.xml"))
            Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Me._Liste_Parement = CType(XSer.Deserialize(Flux), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' IO.File.Create replaces any existing Bibli_Parement.xml entirely, so the file ends up
    ''' holding exactly the in-memory list, an empty one included. This class never writes the _ini
    ''' file, so reset can always read the default back.
    ''' </summary>
    Private Sub Serialisation_Parement()
        Dim Flux As IO.FileStream = IO.File.Create(bibpath & "\Bibli_Parement.xml")
        Dim XSer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
        XSer.Serialize(Flux, _Liste_Parement)
        Flux.Close()
    End Sub

    'Alimentation de la DropDownList avec les matériaux préalablement sélectionnés
    Sub UpdateListe_dalle_plafond()
        ' Same mirroring as UpdateListe_Parement, for the dalle_plafond list: index i in the list
        ' box is entry i of the list.
        LB_ListMatériau.Items.Clear()
        Dim I As Integer
        Do Until I = _Liste_Dalle_plafond.Count
            LB_ListMatériau.Items.Add(_Liste_Dalle_plafond(I).Nom)
            I += 1
        Loop
    End Sub

    Private Sub Deserialisation_dalle_plafond()
        ' Same precedence as the Parement version: Bibli_Dalle_Plafond.xml wins over its _ini
        ' default, and with neither file the list stays as it was.
        If IO.File.Exists(bibpath & "\Bibli_Dalle_Plafond.xml") Or IO.File.Exists(bibpath & "\Bibli_Dalle_Plafond_ini.xml") Then
            Using Flux As IO.Stream = IO.File.OpenRead(bibpath & If(IO.File.Exists(bibpath & "\Bibli_Dalle_Plafond.xml"), "\Bibli_Dalle_Plafond.xml", "\Bibli_Dalle_Plafond_ini.xml"))
            Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Me._Liste_Dalle_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
            End Using
        End If
    End Sub

    Private Sub Serialisation_dalle_plafond()
        ' Overwrites the user file with the whole in-memory list; the only caller is form closing.
        Dim Flux As IO.FileStream = IO.File.Create(bibpath & "\Bibli_Dalle_Plafond.xml")
        Dim XSer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
        XSer.Serialize(Flux, _Liste_Dalle_plafond)
        Flux.Close()
    End Sub

    'Alimentation de la DropDownList avec les matériaux préalablement sélectionnés
    Sub UpdateListe_iso_plafond()
        ' Same mirroring as UpdateListe_Parement, for the iso_plafond list.
        LB_ListMatériau.Items.Clear()
        Dim I As Integer
        Do Until I = _Liste_Iso_plafond.Count
            LB_ListMatériau.Items.Add(_Liste_Iso_plafond(I).Nom)
            I += 1
        Loop
    End Sub

    Private Sub Deserialisation_iso_plafond()
        ' The user file Bibli_Iso_Plafond.xml takes precedence over its _ini default; with neither
        ' present, no read happens.
        If IO.File.Exists(bibpath & "\Bibli_Iso_Plafond.xml") Or IO.File.Exists(bibpath & "\Bibli_Iso_Plafond_ini.xml") Then
            Using Flux As IO.Stream = IO.File.OpenRead(bibpath & If(IO.File.Exists(bibpath & "\Bibli_Iso_Plafond.xml"), "\Bibli_Iso_Plafond.xml", "\Bibli_Iso_Plafond_ini.xml"))
            Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Me._Liste_Iso_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
            End Using
        End If
    End Sub

    Private Sub Serialisation_iso_plafond()
        ' Overwrites Bibli_Iso_Plafond.xml with the current list, in list order, at form closing.
        Dim Flux As IO.FileStream = IO.File.Create(bibpath & "\Bibli_Iso_Plafond.xml")
        Dim XSer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
        XSer.Serialize(Flux, _Liste_Iso_plafond)
        Flux.Close()
    End Sub

    'Alimentation de la DropDownList avec les matériaux préalablement sélectionnés
    Sub UpdateListe_revet_plafond()
        ' Same mirroring as UpdateListe_Parement, for the revet_plafond list; being the last of
        ' the four calls in Load, its names are what the hidden list box holds after loading.
        LB_ListMatériau.Items.Clear()
        Dim I As Integer
        Do Until I = _Liste_Revet_plafond.Count
            LB_ListMatériau.Items.Add(_Liste_Revet_plafond(I).Nom)
            I += 1
        Loop
    End Sub

    Private Sub Deserialisation_revet_plafond()
        ' The user file Bibli_Revet_Plafond.xml takes precedence over its _ini default; with
        ' neither present, no read happens.
        If IO.File.Exists(bibpath & "\Bibli_Revet_Plafond.xml") Or IO.File.Exists(bibpath & "\Bibli_Revet_Plafond_ini.xml") Then
            Using Flux As IO.Stream = IO.File.OpenRead(bibpath & If(IO.File.Exists(bibpath & "\Bibli_Revet_Plafond.xml"), "\Bibli_Revet_Plafond.xml", "\Bibli_Revet_Plafond_ini.xml"))
            Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Me._Liste_Revet_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
            End Using
        End If
    End Sub

    Private Sub Serialisation_revet_plafond()
        ' Overwrites Bibli_Revet_Plafond.xml with the current list at form closing.
        Dim Flux As IO.FileStream = IO.File.Create(bibpath & "\Bibli_Revet_Plafond.xml")
        Dim XSer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
        XSer.Serialize(Flux, _Liste_Revet_plafond)
        Flux.Close()
    End Sub

    ''' <summary>
    ''' Maps the material type text to its thumbnail. Text that matches no case, including the empty
    ''' text set after a deletion, leaves the previous image in place, and every change resets the
    ''' size to 150 by 30. Because affMatSelec sets LBL_typemat.Text, selecting an entry updates the
    ''' picture through this handler.
    ''' </summary>
    Private Sub LBL_typemat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBL_typemat.TextChanged
        Select Case LBL_typemat.Text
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
        PB_mat.Size = New Size(150, 30)
    End Sub

    ''' <summary>
    ''' Refuses to add once the open library holds 27 entries; otherwise it opens AjoutMat modally.
    ''' The four checks are separate Ifs, but since at most one flag is True, a click opens at most
    ''' one dialog, and with all flags False nothing happens.
    ''' </summary>
    Private Sub BT_NOUVEAU_MAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_NOUVEAU_MAT.Click
        If Parement = True Then
            If Liste_Parement.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If dalle_plafond = True Then
            If Liste_dalle_plafond.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If iso_plafond = True Then
            If Liste_iso_plafond.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If revet_plafond = True Then
            If Liste_revet_plafond.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens ModifMat modally, whichever library is open, without passing it the selection.
    ''' </summary>
    Private Sub BT_MAJ_Mat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_MAJ_MAT.Click
        _Fenetremodif = New ModifMat()
        _Fenetremodif.ShowDialog()

    End Sub

    Private Sub BT_SUPPRM_MAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SUPPRM_MAT.Click
        ' Refuses to delete when the list box holds a single item, so this button never takes the
        ' open library below one entry. It also does nothing without a selection.
        If LB_ListMatériau.Items.Count = 1 Then
            MsgBox("Attention, vous devez avoir au moins un élément dans votre bibliothèque")
            Exit Sub
        End If
        If LB_ListMatériau.SelectedItem Is Nothing Then Exit Sub

        ' index keeps the selected position, and it is reused after the rebuild to choose the next
        ' selection.
        Dim Choix_suppression As Integer
        Dim index As Integer
        index = LB_ListMatériau.SelectedIndex
        Choix_suppression = MsgBox("Etes vous certain de vouloir supprimer ce matériau ?", vbYesNo, "Confirmation")

        If Choix_suppression = vbYes Then
            ' The search starts at the selected index. Since the list box mirrors the list, the
            ' entry there carries the selected name, so the first check matches, the entry is
            ' removed and index is left unchanged.
            If Parement = True Then
                While index <> _Liste_Parement.Count
                    If _Liste_Parement(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        _Liste_Parement.Remove(_Liste_Parement(index))
                        Exit While
                    End If
                    index += 1
                End While
            ElseIf dalle_plafond = True Then
                While index <> _Liste_Dalle_plafond.Count
                    If _Liste_Dalle_plafond(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        _Liste_Dalle_plafond.Remove(_Liste_Dalle_plafond(index))
                        Exit While
                    End If
                    index += 1
                End While
            ElseIf iso_plafond = True Then
                While index <> _Liste_Iso_plafond.Count
                    If _Liste_Iso_plafond(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        _Liste_Iso_plafond.Remove(_Liste_Iso_plafond(index))
                        Exit While
                    End If
                    index += 1
                End While
            ElseIf revet_plafond = True Then
                While index <> _Liste_Revet_plafond.Count
                    If _Liste_Revet_plafond(index).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        _Liste_Revet_plafond.Remove(_Liste_Revet_plafond(index))
                        Exit While
                    End If
                    index += 1
                End While
            End If
            ' Clearing LBL_typemat fires its TextChanged handler, which matches no case and keeps
            ' the old thumbnail.
            LBL_typemat.Text = ""
            LBL_nom.Text = ""
            LBL_lambda.Text = ""
            LBL_Epbase.Text = ""
            LBL_description.Text = ""

        Else : LB_ListMatériau.SelectedIndex = index
        End If

        ' The list box is rebuilt after both Yes and No, which drops the selection, so the block
        ' that follows restores one.
        If Parement = True Then
            UpdateListe_Parement()
        ElseIf dalle_plafond = True Then
            UpdateListe_dalle_plafond()
        ElseIf iso_plafond = True Then
            UpdateListe_iso_plafond()
        ElseIf revet_plafond = True Then
            UpdateListe_revet_plafond()
        End If

        ' Picks the next selection after the rebuild. With a single entry left it selects index 0;
        ' if the removed entry was the last, it selects the new last entry; otherwise it keeps the
        ' same index, which now holds the entry that followed. Example: with five entries,
        ' deleting index 4 leaves Count 4 equal to index, so index 3 is selected; deleting index 2
        ' instead selects 2, the former index 3. Setting SelectedIndex raises
        ' SelectedIndexChanged, which refills the details.
        If Parement = True Then
            If _Liste_Parement.Count = 1 Then
                LB_ListMatériau.SelectedIndex = 0
            ElseIf _Liste_Parement.Count = index Then
                LB_ListMatériau.SelectedIndex = index - 1
            Else
                LB_ListMatériau.SelectedIndex = index
            End If
        ElseIf dalle_plafond = True Then
            If _Liste_Dalle_plafond.Count = 1 Then
                LB_ListMatériau.SelectedIndex = 0
            ElseIf _Liste_Dalle_plafond.Count = index Then
                LB_ListMatériau.SelectedIndex = index - 1
            Else
                LB_ListMatériau.SelectedIndex = index
            End If
        ElseIf iso_plafond = True Then
            If _Liste_Iso_plafond.Count = 1 Then
                LB_ListMatériau.SelectedIndex = 0
            ElseIf _Liste_Iso_plafond.Count = index Then
                LB_ListMatériau.SelectedIndex = index - 1
            Else
                LB_ListMatériau.SelectedIndex = index
            End If
        ElseIf revet_plafond = True Then
            If _Liste_Revet_plafond.Count = 1 Then
                LB_ListMatériau.SelectedIndex = 0
            ElseIf _Liste_Revet_plafond.Count = index Then
                LB_ListMatériau.SelectedIndex = index - 1
            Else
                LB_ListMatériau.SelectedIndex = index
            End If
        End If

    End Sub

    ''' <summary>
    ''' When something is selected, shows the detail labels and action buttons, then fills them from
    ''' the first entry of the open list whose Nom equals the selected text. With no selection it
    ''' leaves the controls unchanged. Its return value is always Nothing; SelectedIndexChanged
    ''' calls it only for these effects.
    ''' </summary>
    Function affMatSelec()

        If LB_ListMatériau.SelectedIndex <> -1 Then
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

            Dim i As Integer
            i = 0

            ' Setting LBL_typemat.Text here is what updates the thumbnail, through
            ' LBL_typemat_TextChanged. lambda and Epbase are assigned straight to label text.
            If Parement = True Then
                i = 0
                While i <> _Liste_Parement.Count
                    If _Liste_Parement(i).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_Parement(i).Nom
                        LBL_lambda.Text = _Liste_Parement(i).lambda
                        LBL_typemat.Text = _Liste_Parement(i).TypeMat
                        LBL_description.Text = _Liste_Parement(i).Description
                        LBL_Epbase.Text = _Liste_Parement(i).Epbase
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf dalle_plafond = True Then
                i = 0
                While i <> _Liste_Dalle_plafond.Count
                    If _Liste_Dalle_plafond(i).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_Dalle_plafond(i).Nom
                        LBL_lambda.Text = _Liste_Dalle_plafond(i).lambda
                        LBL_typemat.Text = _Liste_Dalle_plafond(i).TypeMat
                        LBL_description.Text = _Liste_Dalle_plafond(i).Description
                        LBL_Epbase.Text = _Liste_Dalle_plafond(i).Epbase
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf iso_plafond = True Then
                i = 0
                While i <> _Liste_Iso_plafond.Count
                    If _Liste_Iso_plafond(i).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_Iso_plafond(i).Nom
                        LBL_lambda.Text = _Liste_Iso_plafond(i).lambda
                        LBL_typemat.Text = _Liste_Iso_plafond(i).TypeMat
                        LBL_description.Text = _Liste_Iso_plafond(i).Description
                        LBL_Epbase.Text = _Liste_Iso_plafond(i).Epbase
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf revet_plafond = True Then
                i = 0
                While i <> _Liste_Revet_plafond.Count
                    If _Liste_Revet_plafond(i).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_Revet_plafond(i).Nom
                        LBL_lambda.Text = _Liste_Revet_plafond(i).lambda
                        LBL_typemat.Text = _Liste_Revet_plafond(i).TypeMat
                        LBL_description.Text = _Liste_Revet_plafond(i).Description
                        LBL_Epbase.Text = _Liste_Revet_plafond(i).Epbase
                        Exit While
                    End If
                    i += 1
                End While
            End If
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Opens the Parement library. Its flag is set before UpdateListe_Parement, so any
    ''' SelectedIndexChanged raised during the rebuild reads the right list. UP, DOWN, update and
    ''' delete stay hidden until a material is selected, and then SelectedIndexChanged and
    ''' affMatSelec show them.
    ''' </summary>
    Private Sub BT_Parement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Parement.Click
        Parement = True
        dalle_plafond = False
        iso_plafond = False
        revet_plafond = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True
        BT_Parement.Visible = False
        BT_Dalle.Visible = False
        BT_Iso.Visible = False
        BT_Revet.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        LB_ListMatériau.Visible = True
        BT_NOUVEAU_MAT.Visible = True
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        UpdateListe_Parement()
    End Sub

    ''' <summary>
    ''' Same view switch as BT_Parement_Click, for the dalle_plafond list.
    ''' </summary>
    Private Sub BT_Dalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Dalle.Click
        Parement = False
        dalle_plafond = True
        iso_plafond = False
        revet_plafond = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True
        BT_Parement.Visible = False
        BT_Dalle.Visible = False
        BT_Iso.Visible = False
        BT_Revet.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        LB_ListMatériau.Visible = True
        BT_NOUVEAU_MAT.Visible = True
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        UpdateListe_dalle_plafond()
    End Sub

    ''' <summary>
    ''' Same view switch as BT_Parement_Click, for the iso_plafond list.
    ''' </summary>
    Private Sub BT_Iso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Iso.Click
        Parement = False
        dalle_plafond = False
        iso_plafond = True
        revet_plafond = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True
        BT_Parement.Visible = False
        BT_Dalle.Visible = False
        BT_Iso.Visible = False
        BT_Revet.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        LB_ListMatériau.Visible = True
        BT_NOUVEAU_MAT.Visible = True
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        UpdateListe_iso_plafond()
    End Sub

    ''' <summary>
    ''' Same view switch as BT_Parement_Click, for the revet_plafond list.
    ''' </summary>
    Private Sub BT_Revet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Revet.Click
        Parement = False
        dalle_plafond = False
        iso_plafond = False
        revet_plafond = True

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True
        BT_Parement.Visible = False
        BT_Dalle.Visible = False
        BT_Iso.Visible = False
        BT_Revet.Visible = False
        BT_retour.Visible = True
        LB_ListMatériau.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        LBL_titre.Visible = False

        LB_ListMatériau.Visible = True
        BT_NOUVEAU_MAT.Visible = True
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False
        UpdateListe_revet_plafond()
    End Sub

    'Bouton de retour au menu de sélection des bibliothèques.
    Private Sub BT_retour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_retour.Click
        ' Returns to the menu: the flags are cleared, the list box is emptied and the library
        ' controls are hidden. The lists keep their edits in memory and are saved only when the
        ' form closes.
        Parement = False
        dalle_plafond = False
        iso_plafond = False
        revet_plafond = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = False
        BT_Parement.Visible = True
        BT_Dalle.Visible = True
        BT_Iso.Visible = True
        BT_Revet.Visible = True
        Label_1.Visible = False
        Label_2.Visible = False
        Label_3.Visible = False
        Label_4.Visible = False
        Label_5.Visible = False
        Label_6.Visible = False
        Label_7.Visible = False
        LB_ListMatériau.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        LBL_titre.Visible = True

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

    End Sub

    'Rechargement de la liste initiale de la bibliothèque sélectionnée.
    Private Sub BT_Réinitialiser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Réinitialiser.Click
        ' After confirmation, reloads the open library from its _ini file only, ignoring the user
        ' file. The user file on disk keeps its old content until form closing overwrites it with
        ' this reloaded list. If the _ini file is missing, the list stays as it was, but the list
        ' box is still rebuilt.
        If Parement = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", vbYesNo, "Confirmation") <> vbYes Then Exit Sub
            If IO.File.Exists(bibpath & "\Bibli_Parement_ini.xml") Then
                Using Flux As IO.Stream = IO.File.OpenRead(bibpath & "\Bibli_Parement_ini.xml")
                Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
                Me._Liste_Parement = CType(XSer.Deserialize(Flux), List(Of Matériau))
                End Using
            End If
            UpdateListe_Parement()

        ElseIf dalle_plafond = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", vbYesNo, "Confirmation") <> vbYes Then Exit Sub
            If IO.File.Exists(bibpath & "\Bibli_Dalle_Plafond_ini.xml") Then
                Using Flux As IO.Stream = IO.File.OpenRead(bibpath & "\Bibli_Dalle_Plafond_ini.xml")
                Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
                Me._Liste_Dalle_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
                End Using
            End If
            UpdateListe_dalle_plafond()

        ElseIf iso_plafond = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", vbYesNo, "Confirmation") <> vbYes Then Exit Sub
            If IO.File.Exists(bibpath & "\Bibli_Iso_Plafond_ini.xml") Then
                Using Flux As IO.Stream = IO.File.OpenRead(bibpath & "\Bibli_Iso_Plafond_ini.xml")
                Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
                Me._Liste_Iso_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
                End Using
            End If
            UpdateListe_iso_plafond()

        ElseIf revet_plafond = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", vbYesNo, "Confirmation") <> vbYes Then Exit Sub
            If IO.File.Exists(bibpath & "\Bibli_Revet_Plafond_ini.xml") Then
                Using Flux As IO.Stream = IO.File.OpenRead(bibpath & "\Bibli_Revet_Plafond_ini.xml")
                Dim XSer As New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
                Me._Liste_Revet_plafond = CType(XSer.Deserialize(Flux), List(Of Matériau))
                End Using
            End If
            UpdateListe_revet_plafond()
        End If
        ' The rebuilt list has no selection: nothing to delete or modify until a material is
        ' picked again.
        BT_SUPPRM_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
    End Sub

    ''' <summary>
    ''' Moves the selected entry up one place by swapping it with its predecessor through
    ''' MatériauAide, then rebuilds the list box and reselects the entry at its new index. It relies
    ''' on BT_UP being hidden at index 0, so I - 1 is at least 0 when the match is found. Example:
    ''' with A, B, C and B selected, the list becomes B, A, C and index 0 is selected.
    ''' </summary>
    Private Sub BT_UP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_UP.Click
        If LB_ListMatériau.SelectedItem Is Nothing Then
            Exit Sub
        Else
            Dim I As Integer
            I = 0

            If Parement = True Then
                Do Until I = _Liste_Parement.Count
                    If _Liste_Parement(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Parement(I)
                        _Liste_Parement(I) = _Liste_Parement(I - 1)
                        _Liste_Parement(I - 1) = MatériauAide

                        UpdateListe_Parement()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I - 1)
                    End If
                    I += 1
                Loop

            ElseIf iso_plafond = True Then
                Do Until I = _Liste_Iso_plafond.Count
                    If _Liste_Iso_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Iso_plafond(I)
                        _Liste_Iso_plafond(I) = _Liste_Iso_plafond(I - 1)
                        _Liste_Iso_plafond(I - 1) = MatériauAide

                        UpdateListe_iso_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I - 1)
                    End If
                    I += 1
                Loop
            ElseIf dalle_plafond = True Then
                Do Until I = _Liste_Dalle_plafond.Count
                    If _Liste_Dalle_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Dalle_plafond(I)
                        _Liste_Dalle_plafond(I) = _Liste_Dalle_plafond(I - 1)
                        _Liste_Dalle_plafond(I - 1) = MatériauAide

                        UpdateListe_dalle_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I - 1)
                    End If
                    I += 1
                Loop
            ElseIf revet_plafond = True Then
                Do Until I = _Liste_Revet_plafond.Count
                    If _Liste_Revet_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Revet_plafond(I)
                        _Liste_Revet_plafond(I) = _Liste_Revet_plafond(I - 1)
                        _Liste_Revet_plafond(I - 1) = MatériauAide

                        UpdateListe_revet_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I - 1)
                    End If
                    I += 1
                Loop
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected entry down one place by swapping it with the next entry, and relies on
    ''' BT_DOWN being hidden when the last entry is selected. Example: with A, B, C and A selected,
    ''' the list becomes B, A, C and index 1 is selected.
    ''' </summary>
    Private Sub BT_DOWN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DOWN.Click
        If LB_ListMatériau.SelectedItem Is Nothing Then
            Exit Sub
        Else
            Dim I As Integer
            I = 0
            If Parement = True Then
                Do Until I = _Liste_Parement.Count + 1
                    If _Liste_Parement(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Parement(I)
                        _Liste_Parement(I) = _Liste_Parement(I + 1)
                        _Liste_Parement(I + 1) = MatériauAide

                        UpdateListe_Parement()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I + 1)
                        ' Leaving at once matters: otherwise the next pass at I + 1 would find the
                        ' same material again and push it further down.
                        Exit Do
                    End If
                    I += 1
                Loop

            ElseIf dalle_plafond = True Then
                Do Until I = _Liste_Dalle_plafond.Count + 1
                    If _Liste_Dalle_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Dalle_plafond(I)
                        _Liste_Dalle_plafond(I) = _Liste_Dalle_plafond(I + 1)
                        _Liste_Dalle_plafond(I + 1) = MatériauAide

                        UpdateListe_dalle_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I + 1)
                        Exit Do
                    End If
                    I += 1
                Loop
            ElseIf iso_plafond = True Then
                Do Until I = _Liste_Iso_plafond.Count + 1
                    If _Liste_Iso_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Iso_plafond(I)
                        _Liste_Iso_plafond(I) = _Liste_Iso_plafond(I + 1)
                        _Liste_Iso_plafond(I + 1) = MatériauAide

                        UpdateListe_iso_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I + 1)
                        Exit Do
                    End If
                    I += 1
                Loop

            ElseIf revet_plafond = True Then
                Do Until I = _Liste_Revet_plafond.Count + 1
                    If _Liste_Revet_plafond(I).Nom = LB_ListMatériau.SelectedItem Then
                        MatériauAide = _Liste_Revet_plafond(I)
                        _Liste_Revet_plafond(I) = _Liste_Revet_plafond(I + 1)
                        _Liste_Revet_plafond(I + 1) = MatériauAide

                        UpdateListe_revet_plafond()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items(I + 1)
                        Exit Do
                    End If
                    I += 1
                Loop
            End If
        End If
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Closing raises FormClosing, which saves all four lists.
        Me.Close()
    End Sub
End Class
