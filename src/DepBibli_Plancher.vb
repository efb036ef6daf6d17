' Manages five floor-material libraries (chape, sol, dalle_plancher, Iso_plancher,
' revet_plancher). Each library is a List(Of Matériau) read from and saved to XML files under
' bibpath, and the form shows one library at a time. Load reads every list, taking the user file
' when it exists and the _ini default otherwise. The five Boolean flags, set by the navigation
' buttons, decide which list every later handler (selection, add, delete, reorder, reset) works
' on. The list box holds only names, so each handler finds the Matériau by comparing Nom with the
' selected text, and the first match wins. Closing writes all five lists back to the user files
' and then calls DepAcceuilPlancher's refresh methods.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' The form's state is the five lists plus the flags. The list box never holds Matériau objects,
''' only their Nom strings, so names act as keys in every lookup, delete and swap below.
''' </summary>
Public Class DepBibli_Plancher

#Region "Variable Globale"
#Region "Ecran de visu"
    ''' <summary>
    ''' Holds the last add dialog opened by BT_NOUVEAU_MAT. Each click builds a new AjoutMat, passes
    ''' it Nothing and shows it modally.
    ''' </summary>
    Private _FenetreAjout As AjoutMat
    ''' <summary>
    ''' Holds the last edit dialog opened by BT_MAJ_MAT. A new ModifMat is built on each click.
    ''' </summary>
    Private _Fenetremodif As ModifMat
    Private _MatériauEnVisualisation As Matériau
    ''' <summary>
    ''' Backing field of MatériauAide, the temporary slot that BT_UP_Click and BT_DOWN_Click use to
    ''' swap two neighbouring entries.
    ''' </summary>
    Private _MatériauAide As Matériau
#End Region
#Region "listes"
    ''' <summary>
    ''' One list per library. These are public fields and are also exposed through the properties
    ''' below. Load and each Deserialisation_* replace the List instance rather than refilling it,
    ''' so a reference taken earlier no longer points at the list the form shows and saves.
    ''' </summary>
    Public _Liste_chape As List(Of Matériau)
    Public _Liste_sol As List(Of Matériau)
    Public _Liste_dalle_plancher As List(Of Matériau)
    Public _Liste_Iso_plancher As List(Of Matériau)
    Public _Liste_revet_plancher As List(Of Matériau)
#End Region
#Region "Bouttons"
    ''' <summary>
    ''' Navigation flags. BT_Chape, BT_Sol, BT_Dalle, BT_Iso and BT_Revet each set exactly one flag
    ''' to True; BT_retour and FormClosing set all of them to False. Every list handler tests the
    ''' flags in an If/ElseIf chain, so when none is True those handlers touch no list.
    ''' </summary>
    Public Chape As Boolean
    Public Sol As Boolean
    Public dalle_plancher As Boolean
    Public Iso_plancher As Boolean
    Public revet_plancher As Boolean
#End Region
    Private MatAide As Matériau
#End Region
#Region "property"
    ''' <summary>
    ''' Each of these five properties is a plain get/set over the matching public field.
    ''' BT_NOUVEAU_MAT reads Count through them, and the other handlers use the fields directly, so
    ''' both routes reach the same list.
    ''' </summary>
    Public Property Liste_chape As List(Of Matériau)
        Set(ByVal value As List(Of Matériau))
            _Liste_chape = value
        End Set
        Get
            Return _Liste_chape
        End Get
    End Property
    Public Property Liste_sol As List(Of Matériau)
        Set(ByVal value As List(Of Matériau))
            _Liste_sol = value
        End Set
        Get
            Return _Liste_sol
        End Get
    End Property
    Public Property Liste_dalle_plancher As List(Of Matériau)
        Set(ByVal value As List(Of Matériau))
            _Liste_dalle_plancher = value
        End Set
        Get
            Return _Liste_dalle_plancher
        End Get
    End Property
    Public Property Liste_iso_plancher As List(Of Matériau)
        Set(ByVal value As List(Of Matériau))
            _Liste_Iso_plancher = value
        End Set
        Get
            Return _Liste_Iso_plancher
        End Get
    End Property
    Public Property Liste_revet_plancher As List(Of Matériau)
        Set(ByVal value As List(Of Matériau))
            _Liste_revet_plancher = value
        End Set
        Get
            Return _Liste_revet_plancher
        End Get
    End Property

    ''' <summary>
    ''' Private wrapper over _MatériauAide. The swaps write it before reading it, and after a swap
    ''' it keeps a reference to the moved material.
    ''' </summary>
    Private Property MatériauAide As Matériau
        Set(ByVal value As Matériau)
            _MatériauAide = value
        End Set
        Get
            Return _MatériauAide
        End Get
    End Property
#End Region

#Region "Gestion de la fenetre des matériaux"
    ''' <summary>
    ''' Runs on every close, including the one started by PictureBox4. The order matters: the five
    ''' lists are written first, so the DepAcceuilPlancher calls that follow run only after the
    ''' files hold this session's edits. The flags are cleared last, so the next load starts with no
    ''' library active.
    ''' </summary>
    Private Sub Dép_Bibli_Plancher_FormClosing(sender As Object, e As EventArgs) Handles Me.FormClosing
        'serialisation des données
        Serialisation_Chape()
        ' Each Serialisation_* overwrites its user file whether or not that list was edited, so
        ' every library has a user file after the first close.
        Serialisation_Sol()
        Serialisation_dalle_plancher()
        Serialisation_iso_plancher()
        Serialisation_revet_plancher()

        'on réactualise la fenetre d'acceuil plancher
        DepAcceuilPlancher.effacerButtons_10()

        'deserialisation des données dans la fenetre d'acceuil via un appel de fonction
        DepAcceuilPlancher.Deserialisation_Chape_Interm()
        DepAcceuilPlancher.Deserialisation_Sol_Interm()
        DepAcceuilPlancher.Deserialisation_Dalle_Interm()
        DepAcceuilPlancher.Deserialisation_Iso_Interm()
        DepAcceuilPlancher.Deserialisation_Revet_Interm()

        'on remet les boutons à l'état initial
        Chape = False
        Sol = False
        dalle_plancher = False
        Iso_plancher = False
        revet_plancher = False
    End Sub

    ''' <summary>
    ''' The empty lists are created first, so a library with neither XML file still has a valid
    ''' empty list. The deserialisers then replace the lists that do have a file. At start only the
    ''' five library buttons, the title label and PictureBox3 are visible.
    ''' </summary>
    Private Sub Dép_Bibli_Plancher_Load(sender As Object, e As EventArgs) Handles Me.Load
        'declaration de nouvelle liste
        _Liste_chape = New List(Of Matériau)
        _Liste_sol = New List(Of Matériau)
        _Liste_dalle_plancher = New List(Of Matériau)
        _Liste_Iso_plancher = New List(Of Matériau)
        _Liste_revet_plancher = New List(Of Matériau)

        ' A fresh Matériau is placed in the swap slot. The reorder handlers overwrite it before
        ' they read it.
        MatériauAide = New Matériau

        'regle d'affichage des buttons, labels et textbox
        BT_Chape.Visible = True
        BT_Sol.Visible = True
        BT_Dalle.Visible = True
        BT_Iso.Visible = True
        BT_Revet.Visible = True

        ' The detail captions Label_1 to Label_7 stay hidden until affMatSelec runs with a
        ' selection.
        Label_1.Visible = False
        Label_2.Visible = False
        Label_3.Visible = False
        Label_4.Visible = False
        Label_5.Visible = False
        Label_6.Visible = False
        Label_7.Visible = False

        BT_UP.Visible = False
        BT_DOWN.Visible = False

        ' The action buttons appear only after a library is chosen. Modify and delete also wait
        ' for a selection, since affMatSelec is what shows them.
        BT_NOUVEAU_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
        BT_SUPPRM_MAT.Visible = False

        BT_retour.Visible = False
        BT_Réinitialiser.Visible = False

        PB_mat.Visible = False

        LB_ListMatériau.Visible = False

        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        LBL_titre.Visible = True

        ' Clearing LBL_typemat raises LBL_typemat_TextChanged. The empty text matches no case
        ' there, so PB_mat's image is left as it is.
        LBL_typemat.Text = ""
        LBL_nom.Text = ""
        LBL_lambda.Text = ""
        LBL_Epbase.Text = ""
        LBL_description.Text = ""

        'gestion des collections
        Deserialisation_Chape()
        Deserialisation_Sol()
        Deserialisation_dalle_plancher()
        Deserialisation_iso_plancher()
        Deserialisation_revet_plancher()

        ' Each UpdateListe_* clears and refills the same list box, so after these five calls it
        ' holds the revet_plancher names. It stays hidden until a library button shows it and
        ' refills it with the chosen list.
        UpdateListe_Chape()
        UpdateListe_Sol()
        UpdateListe_dalle_plancher()
        UpdateListe_iso_plancher()
        UpdateListe_revet_plancher()
    End Sub

    'gestion des boutons de montée/descente dans une liste

    Private Sub LB_ListMatériau_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LB_ListMatériau.SelectedIndexChanged
        ' affMatSelec runs first and fills the detail labels for the new selection. Its Nothing
        ' return value is ignored.
        affMatSelec()

        ' Index 0 is the top entry and -1 means no selection, so the up arrow is hidden in both
        ' cases. BT_UP_Click relies on this because it reads element i - 1.
        If LB_ListMatériau.SelectedIndex <= 0 Then
            BT_UP.Visible = False
        Else
            BT_UP.Visible = True
        End If

        ' The down arrow is hidden when the selected name equals the last element's name.
        ' BT_DOWN_Click relies on this because it reads element i + 1. Example: with A, B, C,
        ' selecting C hides the arrow and selecting B shows it. If an earlier entry has the same
        ' name as the last one, selecting it also hides the arrow.
        If Chape = True Then
            If _Liste_chape(_Liste_chape.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf Sol = True Then
            If _Liste_sol(_Liste_sol.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf dalle_plancher = True Then
            If _Liste_dalle_plancher(_Liste_dalle_plancher.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf Iso_plancher = True Then
            If _Liste_Iso_plancher(_Liste_Iso_plancher.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        ElseIf revet_plancher = True Then
            If _Liste_revet_plancher(_Liste_revet_plancher.Count - 1).Nom = LB_ListMatériau.SelectedItem Then
                BT_DOWN.Visible = False
            Else
                BT_DOWN.Visible = True
            End If
        End If


    End Sub

#End Region
#Region "Serialisation et Déserialisation"
#Region "Gestion des collections"
#Region "Sol"
    ''' <summary>
    ''' Shows the sol names in list order, so a list box index equals the list index. The reorder
    ''' and delete handlers use this when they reselect an entry. Clearing the items also drops the
    ''' current selection.
    ''' </summary>
    Public Sub UpdateListe_Sol()
        LB_ListMatériau.Items.Clear()
        For i = 0 To (_Liste_sol.Count - 1) Step 1
            LB_ListMatériau.Items.Add(_Liste_sol(i).Nom)
        Next
    End Sub

    Private Sub Deserialisation_Sol()
        ' The user file is read if it exists, otherwise the default _ini file. With neither, the
        ' list keeps its current content, which at load is the empty list created in Load.
        If File.Exists(bibpath & "\Bibli_Sol.xml") Or File.Exists(bibpath & "\Bibli_Sol_ini.xml") Then
            Dim reader As XmlSerializer
            ' The path is chosen a second time: the user file if present, else _ini. The outer
            ' test guarantees that one of the two exists.
            Using StreamRead As Stream = File.OpenRead(bibpath & If(File.Exists(bibpath & "\Bibli_Sol.xml"), "\Bibli_Sol.xml", "\Bibli_Sol_ini.xml"))
            reader = New XmlSerializer(GetType(List(Of Matériau)))
            ' Deserialize returns Object, which is assigned to the list field by implicit
            ' conversion. XML that does not match List(Of Matériau) makes XmlSerializer throw
            ' here, and the exception leaves this method.
            _Liste_sol = reader.Deserialize(StreamRead)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Writes the whole sol list to Bibli_Sol.xml; File.Create truncates any existing file. The
    ''' _ini file is never written here, so it remains the source for BT_Réinitialiser. From the
    ''' first close onward, Load reads this file instead of the _ini one.
    ''' </summary>
    Private Sub Serialisation_Sol()
        Dim sfile As FileStream
        Dim writer As XmlSerializer

        sfile = File.Create(bibpath & "\Bibli_Sol.xml")
        writer = New XmlSerializer(GetType(List(Of Matériau)))
        writer.Serialize(sfile, _Liste_sol)
        sfile.Close()
    End Sub
#End Region
#Region "chape"
    ''' <summary>
    ''' Same as UpdateListe_Sol, filled from the chape list.
    ''' </summary>
    Public Sub UpdateListe_Chape()
        LB_ListMatériau.Items.Clear()
        For i = 0 To (_Liste_chape.Count - 1) Step 1
            LB_ListMatériau.Items.Add(_Liste_chape(i).Nom)
        Next
    End Sub

    ''' <summary>
    ''' Same fallback as Deserialisation_Sol: the user file first, then the _ini file. If neither
    ''' exists, the list is left as it was.
    ''' </summary>
    Private Sub Deserialisation_Chape()
        If File.Exists(bibpath & "\Bibli_Chape.xml") Or File.Exists(bibpath & "\Bibli_Chape_ini.xml") Then
            Dim reader As XmlSerializer
            Using StreamRead As Stream = File.OpenRead(bibpath & If(File.Exists(bibpath & "\Bibli_Chape.xml"), "\Bibli_Chape.xml", "\Bibli_Chape_ini.xml"))
            reader = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_chape = reader.Deserialize(StreamRead)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same as Serialisation_Sol, overwriting Bibli_Chape.xml with the chape list.
    ''' </summary>
    Private Sub Serialisation_Chape()
        Dim sfile As FileStream
        Dim writer As XmlSerializer

        sfile = File.Create(bibpath & "\Bibli_Chape.xml")
        writer = New XmlSerializer(GetType(List(Of Matériau)))
        writer.Serialize(sfile, _Liste_chape)
        sfile.Close()
    End Sub
#End Region
#Region "dalle"
    ''' <summary>
    ''' Same as UpdateListe_Sol, filled from the dalle_plancher list.
    ''' </summary>
    Public Sub UpdateListe_dalle_plancher()
        LB_ListMatériau.Items.Clear()
        For i = 0 To (_Liste_dalle_plancher.Count - 1) Step 1
            LB_ListMatériau.Items.Add(_Liste_dalle_plancher(i).Nom)
        Next
    End Sub

    ''' <summary>
    ''' Same user-file-then-_ini fallback, for the Bibli_Dalle_Plancher files.
    ''' </summary>
    Private Sub Deserialisation_dalle_plancher()
        If File.Exists(bibpath & "\Bibli_Dalle_Plancher.xml") Or File.Exists(bibpath & "\Bibli_Dalle_Plancher_ini.xml") Then
            Dim reader As XmlSerializer
            Using StreamRead As Stream = File.OpenRead(bibpath & If(File.Exists(bibpath & "\Bibli_Dalle_Plancher.xml"), "\Bibli_Dalle_Plancher.xml", "\Bibli_Dalle_Plancher_ini.xml"))
            reader = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_dalle_plancher = reader.Deserialize(StreamRead)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Bibli_Dalle_Plancher.xml with the current dalle list. The _ini file is left
    ''' alone.
    ''' </summary>
    Private Sub Serialisation_dalle_plancher()
        Dim sfile As FileStream
        Dim writer As XmlSerializer

        sfile = File.Create(bibpath & "\Bibli_Dalle_Plancher.xml")
        writer = New XmlSerializer(GetType(List(Of Matériau)))
        writer.Serialize(sfile, _Liste_dalle_plancher)
        sfile.Close()
    End Sub
#End Region
#Region "iso_plancher"
    ''' <summary>
    ''' Same as UpdateListe_Sol, filled from the Iso_plancher list.
    ''' </summary>
    Public Sub UpdateListe_iso_plancher()
        LB_ListMatériau.Items.Clear()
        For i = 0 To (_Liste_Iso_plancher.Count - 1) Step 1
            LB_ListMatériau.Items.Add(_Liste_Iso_plancher(i).Nom)
        Next
    End Sub

    ''' <summary>
    ''' Same user-file-then-_ini fallback, for the Bibli_Iso_Plancher files.
    ''' </summary>
    Private Sub Deserialisation_iso_plancher()
        If File.Exists(bibpath & "\Bibli_Iso_Plancher.xml") Or File.Exists(bibpath & "\Bibli_Iso_Plancher_ini.xml") Then
            Dim reader As XmlSerializer
            Using StreamRead As Stream = File.OpenRead(bibpath & If(File.Exists(bibpath & "\Bibli_Iso_Plancher.xml"), "\Bibli_Iso_Plancher.xml", "\Bibli_Iso_Plancher_ini.xml"))
            reader = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_Iso_plancher = reader.Deserialize(StreamRead)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Bibli_Iso_Plancher.xml with the current Iso list.
    ''' </summary>
    Private Sub Serialisation_iso_plancher()
        Dim sfile As FileStream
        Dim writer As XmlSerializer

        sfile = File.Create(bibpath & "\Bibli_Iso_Plancher.xml")
        writer = New XmlSerializer(GetType(List(Of Matériau)))
        writer.Serialize(sfile, _Liste_Iso_plancher)
        sfile.Close()
    End Sub
#End Region
#Region "revet_plancher"
    ''' <summary>
    ''' Same as UpdateListe_Sol, filled from the revet_plancher list.
    ''' </summary>
    Public Sub UpdateListe_revet_plancher()
        LB_ListMatériau.Items.Clear()
        For i = 0 To (_Liste_revet_plancher.Count - 1) Step 1
            LB_ListMatériau.Items.Add(_Liste_revet_plancher(i).Nom)
        Next
    End Sub

    ''' <summary>
    ''' Same user-file-then-_ini fallback, for the Bibli_Revet_Plancher files.
    ''' </summary>
    Private Sub Deserialisation_revet_plancher()
        If File.Exists(bibpath & "\Bibli_Revet_Plancher.xml") Or File.Exists(bibpath & "\Bibli_Revet_Plancher_ini.xml") Then
            Dim reader As XmlSerializer
            Using StreamRead As Stream = File.OpenRead(bibpath & If(File.Exists(bibpath & "\Bibli_Revet_Plancher.xml"), "\Bibli_Revet_Plancher.xml", "\Bibli_Revet_Plancher_ini.xml"))
            reader = New XmlSerializer(GetType(List(Of Matériau)))
            _Liste_revet_plancher = reader.Deserialize(StreamRead)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Overwrites Bibli_Revet_Plancher.xml with the current revet list.
    ''' </summary>
    Private Sub Serialisation_revet_plancher()
        Dim sfile As FileStream
        Dim writer As XmlSerializer

        sfile = File.Create(bibpath & "\Bibli_Revet_Plancher.xml")
        writer = New XmlSerializer(GetType(List(Of Matériau)))
        writer.Serialize(sfile, _Liste_revet_plancher)
        sfile.Close()
    End Sub

#End Region
#Region "Gestion de l'affichage de l'image du matériau dans l'objet picture box"
    ''' <summary>
    ''' Runs whenever affMatSelec, Load or the delete handler changes LBL_typemat. The TypeMat text
    ''' is matched exactly, with case, against the known type strings. Any other value, including
    ''' the empty string set after a delete, matches no case and keeps the previous image.
    ''' </summary>
    Private Sub LBL_typemat_TextChanged(sender As Object, e As EventArgs) Handles LBL_typemat.TextChanged
        Select Case LBL_typemat.Text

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
        ' The size is reset on every change, whether or not a case matched, so every thumbnail is
        ' displayed at 150 by 30 pixels.
        PB_mat.Size = New Size(150, 30)
    End Sub
#End Region
#End Region
#Region "Modifier/ Ajouter/ supprimer des matériaux"
    ''' <summary>
    ''' Each flag block checks only its own list. Since navigation leaves at most one flag True,
    ''' only one block acts. A list that already holds exactly 27 entries refuses a new one with a
    ''' message. The test is equality, so it is reached only when entries are added one at a time.
    ''' </summary>
    Private Sub BT_NOUVEAU_MAT_Click(sender As Object, e As EventArgs) Handles BT_NOUVEAU_MAT.Click
        'on ajoute de nouveaux matériaux 1 à 1
        'controle du nombre d'éléments 
        If Chape = True Then
            If Liste_chape.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                ' ShowDialog blocks this handler until the add dialog is closed.
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If Sol = True Then
            If Liste_sol.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If dalle_plancher = True Then
            If Liste_dalle_plancher.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If Iso_plancher = True Then
            If Liste_iso_plancher.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If

        If revet_plancher = True Then
            If Liste_revet_plancher.Count = 27 Then
                MsgBox("Vous avez atteind la limite de composants pour cette liste")
            Else
                _FenetreAjout = New AjoutMat(Nothing)
                _FenetreAjout.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a new ModifMat modally. No argument is passed to it from this handler.
    ''' </summary>
    Private Sub BT_MAJ__Click(sender As Object, e As EventArgs) Handles BT_MAJ_MAT.Click
        _Fenetremodif = New ModifMat
        _Fenetremodif.ShowDialog()
    End Sub

    ''' <summary>
    ''' The count test uses the list box items, which mirror the active list, so the last remaining
    ''' material cannot be deleted. Otherwise, when something is selected, the user confirms, the
    ''' first entry with the selected name is removed, the list box is rebuilt and a neighbouring
    ''' entry is reselected.
    ''' </summary>
    Private Sub BT_SUPPRM_MAT_Click(sender As Object, e As EventArgs) Handles BT_SUPPRM_MAT.Click
        If LB_ListMatériau.Items.Count = 1 Then
            MsgBox("Attention, vous devez avoir au moins un élément dans votre bibliothèque")
        ElseIf LB_ListMatériau.SelectedItem IsNot Nothing Then
            'Pour optimiser l'affichage, on garde en mémoire l'index de l'élement sélectionné
            Dim IndexAConserv, msg As Integer
            ' Saves the selected index before the dialog. On No it is restored; on Yes it is
            ' overwritten by the search counter below.
            IndexAConserv = LB_ListMatériau.SelectedIndex
            'message de validation
            msg = MsgBox("Etes vous certain de vouloir supprimer ce matériau ?", MsgBoxStyle.YesNo, "Confirmation")
            ' Any answer other than Yes leaves the list unchanged.
            If (msg = MsgBoxResult.Yes) Then
                'si valide, on efface Matériau dans liste portant le nom de l'element selectionné
                IndexAConserv = 0

                ' Searches from index 0 for the first entry whose name matches the selection.
                ' IndexAConserv ends on the removed entry's old position, and the reselection
                ' below relies on that.
                If Sol = True Then
                    While IndexAConserv <> _Liste_sol.Count
                        ' The list box holds strings, so SelectedItem.ToString is the name itself.
                        If _Liste_sol(IndexAConserv).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            _Liste_sol.Remove(_Liste_sol(IndexAConserv))
                            Exit While
                        End If
                        IndexAConserv += 1
                    End While
                ElseIf Chape = True Then
                    While IndexAConserv <> _Liste_chape.Count
                        If _Liste_chape(IndexAConserv).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            _Liste_chape.Remove(_Liste_chape(IndexAConserv))
                            Exit While
                        End If
                        IndexAConserv += 1
                    End While
                ElseIf dalle_plancher = True Then
                    While IndexAConserv <> _Liste_dalle_plancher.Count
                        If _Liste_dalle_plancher(IndexAConserv).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            _Liste_dalle_plancher.Remove(_Liste_dalle_plancher(IndexAConserv))
                            Exit While
                        End If
                        IndexAConserv += 1
                    End While
                ElseIf Iso_plancher = True Then
                    While IndexAConserv <> _Liste_Iso_plancher.Count
                        If _Liste_Iso_plancher(IndexAConserv).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            _Liste_Iso_plancher.Remove(_Liste_Iso_plancher(IndexAConserv))
                            Exit While
                        End If
                        IndexAConserv += 1
                    End While
                ElseIf revet_plancher = True Then
                    While IndexAConserv <> _Liste_revet_plancher.Count
                        If _Liste_revet_plancher(IndexAConserv).Nom = LB_ListMatériau.SelectedItem.ToString Then
                            _Liste_revet_plancher.Remove(_Liste_revet_plancher(IndexAConserv))
                            Exit While
                        End If
                        IndexAConserv += 1
                    End While
                End If

                ' Clears the details of the removed material. Clearing LBL_typemat leaves PB_mat's
                ' image unchanged.
                LBL_typemat.Text = ""
                LBL_nom.Text = ""
                LBL_lambda.Text = ""
                LBL_Epbase.Text = ""
                LBL_description.Text = ""

            Else
                ' On No the original selection is restored. The list box is still rebuilt below,
                ' and the reselection puts the selection back at the same index.
                LB_ListMatériau.SelectedIndex = IndexAConserv
            End If
            'on remet la listbox à son état d'affichage
            If Sol = True Then
                UpdateListe_Sol()
            ElseIf Chape = True Then
                UpdateListe_Chape()
            ElseIf dalle_plancher = True Then
                UpdateListe_dalle_plancher()
            ElseIf Iso_plancher = True Then
                UpdateListe_iso_plancher()
            ElseIf revet_plancher = True Then
                UpdateListe_revet_plancher()
            End If
            'puis on resélectionne un element
            'la vérification du nombre d'éléments pour éviter la suppression de tous les éléments est déjà faite en amont
            If Sol = True Then
                ' Reselects after the rebuild. Example with four entries: deleting index 3 leaves
                ' Count 3, equal to IndexAConserv, so index 2 (the new last entry) is selected.
                ' Deleting index 1 also leaves Count 3, so index 1 is selected, which is the entry
                ' that followed the deleted one. With a single entry left, index 0 is selected.
                ' Setting SelectedIndex raises SelectedIndexChanged, which refreshes the labels
                ' and arrows.
                If _Liste_sol.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                ElseIf _Liste_sol.Count = IndexAConserv Then
                    LB_ListMatériau.SelectedIndex = IndexAConserv - 1
                Else
                    LB_ListMatériau.SelectedIndex = IndexAConserv
                End If
            ElseIf Chape = True Then
                If _Liste_chape.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                ElseIf _Liste_chape.Count = IndexAConserv Then
                    LB_ListMatériau.SelectedIndex = IndexAConserv - 1
                Else
                    LB_ListMatériau.SelectedIndex = IndexAConserv
                End If
            ElseIf dalle_plancher = True Then
                If _Liste_dalle_plancher.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                ElseIf _Liste_dalle_plancher.Count = IndexAConserv Then
                    LB_ListMatériau.SelectedIndex = IndexAConserv - 1
                Else
                    LB_ListMatériau.SelectedIndex = IndexAConserv
                End If
            ElseIf Iso_plancher = True Then
                If _Liste_Iso_plancher.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                ElseIf _Liste_Iso_plancher.Count = IndexAConserv Then
                    LB_ListMatériau.SelectedIndex = IndexAConserv - 1
                Else
                    LB_ListMatériau.SelectedIndex = IndexAConserv
                End If
            ElseIf revet_plancher = True Then
                If _Liste_revet_plancher.Count = 1 Then
                    LB_ListMatériau.SelectedIndex = 0
                ElseIf _Liste_revet_plancher.Count = IndexAConserv Then
                    LB_ListMatériau.SelectedIndex = IndexAConserv - 1
                Else
                    LB_ListMatériau.SelectedIndex = IndexAConserv
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the detail labels and buttons, then fills them from the first entry of the active list
    ''' whose Nom equals the selected text. When names repeat, the later entries are never shown.
    ''' With no selection (-1) it changes nothing, and it always returns Nothing.
    ''' </summary>
    Public Function affMatSelec()
        'Gestion de l'affichage des propriétés du matériaux
        If LB_ListMatériau.SelectedIndex <> -1 Then

            Label_1.Visible = True
            Label_2.Visible = True
            Label_3.Visible = True
            Label_4.Visible = True
            Label_5.Visible = True
            Label_6.Visible = True
            Label_7.Visible = True

            BT_SUPPRM_MAT.Visible = True
            BT_MAJ_MAT.Visible = True

            BT_Réinitialiser.Visible = True

            PB_mat.Visible = True

            LBL_nom.Visible = True
            LBL_typemat.Visible = True
            LBL_Epbase.Visible = True
            LBL_lambda.Visible = True
            LBL_description.Visible = True

            Dim IndexAConserver As Integer = 0

            ' The If/ElseIf chain picks the active list. If no entry has the name, the labels keep
            ' their previous text, and lambda and Epbase reach Text through implicit conversion to
            ' String.
            If Sol = True Then
                IndexAConserver = 0
                While IndexAConserver <> _Liste_sol.Count
                    If _Liste_sol(IndexAConserver).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_sol(IndexAConserver).Nom
                        LBL_lambda.Text = _Liste_sol(IndexAConserver).lambda
                        LBL_typemat.Text = _Liste_sol(IndexAConserver).TypeMat
                        LBL_description.Text = _Liste_sol(IndexAConserver).Description
                        LBL_Epbase.Text = _Liste_sol(IndexAConserver).Epbase
                        Exit While
                    End If
                    IndexAConserver += 1
                End While
            ElseIf Chape = True Then
                IndexAConserver = 0
                While IndexAConserver <> _Liste_chape.Count
                    If _Liste_chape(IndexAConserver).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_chape(IndexAConserver).Nom
                        LBL_lambda.Text = _Liste_chape(IndexAConserver).lambda
                        LBL_typemat.Text = _Liste_chape(IndexAConserver).TypeMat
                        LBL_description.Text = _Liste_chape(IndexAConserver).Description
                        LBL_Epbase.Text = _Liste_chape(IndexAConserver).Epbase
                        Exit While
                    End If
                    IndexAConserver += 1
                End While
            ElseIf dalle_plancher = True Then
                IndexAConserver = 0
                While IndexAConserver <> _Liste_dalle_plancher.Count
                    If _Liste_dalle_plancher(IndexAConserver).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_dalle_plancher(IndexAConserver).Nom
                        LBL_lambda.Text = _Liste_dalle_plancher(IndexAConserver).lambda
                        LBL_typemat.Text = _Liste_dalle_plancher(IndexAConserver).TypeMat
                        LBL_description.Text = _Liste_dalle_plancher(IndexAConserver).Description
                        LBL_Epbase.Text = _Liste_dalle_plancher(IndexAConserver).Epbase
                        Exit While
                    End If
                    IndexAConserver += 1
                End While
            ElseIf Iso_plancher = True Then
                IndexAConserver = 0
                While IndexAConserver <> _Liste_Iso_plancher.Count
                    If _Liste_Iso_plancher(IndexAConserver).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_Iso_plancher(IndexAConserver).Nom
                        LBL_lambda.Text = _Liste_Iso_plancher(IndexAConserver).lambda
                        LBL_typemat.Text = _Liste_Iso_plancher(IndexAConserver).TypeMat
                        LBL_description.Text = _Liste_Iso_plancher(IndexAConserver).Description
                        LBL_Epbase.Text = _Liste_Iso_plancher(IndexAConserver).Epbase
                        Exit While
                    End If
                    IndexAConserver += 1
                End While
            ElseIf revet_plancher = True Then
                IndexAConserver = 0
                While IndexAConserver <> _Liste_revet_plancher.Count
                    If _Liste_revet_plancher(IndexAConserver).Nom = LB_ListMatériau.SelectedItem.ToString Then
                        LBL_nom.Text = _Liste_revet_plancher(IndexAConserver).Nom
                        LBL_lambda.Text = _Liste_revet_plancher(IndexAConserver).lambda
                        LBL_typemat.Text = _Liste_revet_plancher(IndexAConserver).TypeMat
                        LBL_description.Text = _Liste_revet_plancher(IndexAConserver).Description
                        LBL_Epbase.Text = _Liste_revet_plancher(IndexAConserver).Epbase
                        Exit While
                    End If
                    IndexAConserver += 1
                End While
            End If
        End If
        Return Nothing
    End Function
#End Region
#Region "navigation entre listes"
    ''' <summary>
    ''' Opens the chape library: sets its flag, hides the five library buttons and both arrows, and
    ''' shows the list box, the add, reset and back buttons and PictureBox1 and PictureBox2. Modify
    ''' and delete stay hidden until affMatSelec runs for a selection.
    ''' </summary>
    Private Sub BT_Chape_Click(sender As Object, e As EventArgs) Handles BT_Chape.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = True
        Sol = False
        dalle_plancher = False
        Iso_plancher = False
        revet_plancher = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True

        BT_Sol.Visible = False
        BT_Chape.Visible = False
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

        ' Refilling clears any earlier selection, so the arrows stay hidden until the user picks
        ' an entry.
        UpdateListe_Chape()

    End Sub

    ''' <summary>
    ''' Same as BT_Chape_Click, with Sol as the active library.
    ''' </summary>
    Private Sub BT_Sol_Click(sender As Object, e As EventArgs) Handles BT_Sol.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = False
        Sol = True
        dalle_plancher = False
        Iso_plancher = False
        revet_plancher = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True

        BT_Sol.Visible = False
        BT_Chape.Visible = False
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

        UpdateListe_Sol()
    End Sub

    ''' <summary>
    ''' Same as BT_Chape_Click, with dalle_plancher as the active library.
    ''' </summary>
    Private Sub BT_Dalle_Click(sender As Object, e As EventArgs) Handles BT_Dalle.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = False
        Sol = False
        dalle_plancher = True
        Iso_plancher = False
        revet_plancher = False


        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True

        BT_Sol.Visible = False
        BT_Chape.Visible = False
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

        UpdateListe_dalle_plancher()
    End Sub

    ''' <summary>
    ''' Same as BT_Chape_Click, with Iso_plancher as the active library.
    ''' </summary>
    Private Sub BT_Iso_Click(sender As Object, e As EventArgs) Handles BT_Iso.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = False
        Sol = False
        dalle_plancher = False
        Iso_plancher = True
        revet_plancher = False

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True

        BT_Sol.Visible = False
        BT_Chape.Visible = False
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
        UpdateListe_iso_plancher()
    End Sub

    ''' <summary>
    ''' Same as BT_Chape_Click, with revet_plancher as the active library.
    ''' </summary>
    Private Sub BT_Revet_Click(sender As Object, e As EventArgs) Handles BT_Revet.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = False
        Sol = False
        dalle_plancher = False
        Iso_plancher = False
        revet_plancher = True

        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = True

        BT_Sol.Visible = False
        BT_Chape.Visible = False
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

        UpdateListe_revet_plancher()
    End Sub

    ''' <summary>
    ''' Returns to the library menu. All flags are cleared, the list box is emptied and hidden, and
    ''' the detail labels, image and every action button are hidden. The five library buttons and
    ''' the title are shown again. The lists themselves are not changed; they are written only on
    ''' close.
    ''' </summary>
    Private Sub BT_retour_Click(sender As Object, e As EventArgs) Handles BT_retour.Click
        'gestion de l'affichage pour la gestion des bibliothèques
        Chape = False
        Sol = False
        dalle_plancher = False
        Iso_plancher = False
        revet_plancher = False
        BT_DOWN.Visible = False
        BT_UP.Visible = False
        BT_Réinitialiser.Visible = False

        BT_Chape.Visible = True
        BT_Sol.Visible = True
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

        LB_ListMatériau.Visible = False

        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True

        LBL_titre.Visible = True

    End Sub

    ''' <summary>
    ''' On Yes, the active list is replaced in memory by its _ini default. The user file is
    ''' overwritten only at close, so closing saves the reset. The list box is rebuilt whether or
    ''' not the user confirmed, which drops the selection in both cases.
    ''' </summary>
    Private Sub BT_Réinitialiser_Click(sender As Object, e As EventArgs) Handles BT_Réinitialiser.Click
        'on lance un message de confirmation pour afficher la liste initiale
        'on recupere une copie de la liste initiale à sauvegarder, et celle créée par le fabriquant.
        If Sol = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then

                ' If there is no _ini file, a confirmed reset leaves the list unchanged.
                If File.Exists(bibpath & "\Bibli_Sol_ini.xml") Then
                    Dim reader As XmlSerializer
                    Using StreamRead As Stream = File.OpenRead(bibpath & "\Bibli_Sol_ini.xml")
                    reader = New XmlSerializer(GetType(List(Of Matériau)))
                    _Liste_sol = reader.Deserialize(StreamRead)
                    End Using
                End If
            End If

            UpdateListe_Sol()
        ElseIf Chape = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then

                If File.Exists(bibpath & "\Bibli_Chape_ini.xml") Then
                    Dim reader As XmlSerializer
                    Using StreamRead As Stream = File.OpenRead(bibpath & "\Bibli_Chape_ini.xml")
                    reader = New XmlSerializer(GetType(List(Of Matériau)))
                    _Liste_chape = reader.Deserialize(StreamRead)
                    End Using
                End If
            End If

            UpdateListe_Chape()
        ElseIf dalle_plancher = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then

                If File.Exists(bibpath & "\Bibli_Dalle_Plancher_ini.xml") Then
                    Dim reader As XmlSerializer
                    Using StreamRead As Stream = File.OpenRead(bibpath & "\Bibli_Dalle_Plancher_ini.xml")
                    reader = New XmlSerializer(GetType(List(Of Matériau)))
                    _Liste_dalle_plancher = reader.Deserialize(StreamRead)
                    End Using
                End If
            End If


            UpdateListe_dalle_plancher()
        ElseIf Iso_plancher = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then

                If File.Exists(bibpath & "\Bibli_Iso_Plancher_ini.xml") Then
                    Dim reader As XmlSerializer
                    Using StreamRead As Stream = File.OpenRead(bibpath & "\Bibli_Iso_Plancher_ini.xml")
                    reader = New XmlSerializer(GetType(List(Of Matériau)))
                    _Liste_Iso_plancher = reader.Deserialize(StreamRead)
                    End Using
                End If
            End If

            UpdateListe_iso_plancher()
        ElseIf revet_plancher = True Then
            If MsgBox("Attention, toute modification apportée à la liste initiale sera perdue", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then

                If File.Exists(bibpath & "\Bibli_Revet_Plancher_ini.xml") Then
                    Dim reader As XmlSerializer
                    Using StreamRead As Stream = File.OpenRead(bibpath & "\Bibli_Revet_Plancher_ini.xml")
                    reader = New XmlSerializer(GetType(List(Of Matériau)))
                    _Liste_revet_plancher = reader.Deserialize(StreamRead)
                    End Using
                End If
            End If

            UpdateListe_revet_plancher()
        End If
        ' The rebuilt list has no selection: nothing to delete or modify until a material is
        ' picked again.
        BT_SUPPRM_MAT.Visible = False
        BT_MAJ_MAT.Visible = False
    End Sub
#End Region
#End Region

#Region "Boutons de choix d'ordre de la liste affichée"
    ''' <summary>
    ''' Moves the selected material up one place. It swaps the entry with its predecessor, rebuilds
    ''' the list box and reselects at i - 1. The selection must not be at index 0, which
    ''' SelectedIndexChanged ensures by hiding BT_UP there. The loop has no Exit While: after the
    ''' swap the name sits at i - 1, so later indices match only if another entry has the same name.
    ''' Example: A, B, C with C selected becomes A, C, B, and index 1 is selected.
    ''' </summary>
    Private Sub BT_UP_Click(sender As Object, e As EventArgs) Handles BT_UP.Click
        If LB_ListMatériau.SelectedItem IsNot Nothing Then
            Dim i As Integer = 0
            ' The flag chain picks the list. The list box shows that list's names in the same
            ' order, so list and list box indices agree.
            If Sol = True Then
                While i <> _Liste_sol.Count
                    'on recherche l'index dans notre liste
                    If _Liste_sol(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit monté
                        MatériauAide = _Liste_sol(i)
                        _Liste_sol(i) = _Liste_sol(i - 1)
                        _Liste_sol(i - 1) = MatériauAide
                        UpdateListe_Sol()
                        ' Setting SelectedItem raises SelectedIndexChanged, which refreshes the
                        ' details and arrows for the new position.
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i - 1)
                    End If
                    i += 1
                End While
            ElseIf Chape = True Then
                While i <> _Liste_chape.Count
                    'on recherche l'index dans notre liste
                    If _Liste_chape(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit monté
                        MatériauAide = _Liste_chape(i)
                        _Liste_chape(i) = _Liste_chape(i - 1)
                        _Liste_chape(i - 1) = MatériauAide
                        UpdateListe_Chape()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i - 1)
                    End If
                    i += 1
                End While
            ElseIf Iso_plancher = True Then
                While i <> _Liste_Iso_plancher.Count
                    'on recherche l'index dans notre liste
                    If _Liste_Iso_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit monté
                        MatériauAide = _Liste_Iso_plancher(i)
                        _Liste_Iso_plancher(i) = _Liste_Iso_plancher(i - 1)
                        _Liste_Iso_plancher(i - 1) = MatériauAide
                        UpdateListe_iso_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i - 1)
                    End If
                    i += 1
                End While

            ElseIf dalle_plancher = True Then
                While i <> _Liste_dalle_plancher.Count
                    'on recherche l'index dans notre liste
                    If _Liste_dalle_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit monté
                        MatériauAide = _Liste_dalle_plancher(i)
                        _Liste_dalle_plancher(i) = _Liste_dalle_plancher(i - 1)
                        _Liste_dalle_plancher(i - 1) = MatériauAide
                        UpdateListe_dalle_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i - 1)
                    End If
                    i += 1
                End While
            ElseIf revet_plancher = True Then
                While i <> _Liste_revet_plancher.Count
                    'on recherche l'index dans notre liste
                    If _Liste_revet_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit monté
                        MatériauAide = _Liste_revet_plancher(i)
                        _Liste_revet_plancher(i) = _Liste_revet_plancher(i - 1)
                        _Liste_revet_plancher(i - 1) = MatériauAide
                        UpdateListe_revet_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i - 1)
                    End If
                    i += 1
                End While
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected material down one place. It swaps the entry with element i + 1, reselects
    ''' at i + 1, and Exit While ends the search at the first match. The selection must not be the
    ''' last entry, which SelectedIndexChanged ensures by hiding BT_DOWN, since i + 1 would be past
    ''' the end. Example: A, B, C with A selected becomes B, A, C, and index 1 is selected.
    ''' </summary>
    Private Sub BT_DOWN_Click(sender As Object, e As EventArgs) Handles BT_DOWN.Click
        If LB_ListMatériau.SelectedItem IsNot Nothing Then
            Dim i As Integer = 0
            If Sol = True Then
                While i <> _Liste_sol.Count + 1
                    'on recherche l'index dans notre liste
                    If _Liste_sol(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit descendu
                        MatériauAide = _Liste_sol(i)
                        _Liste_sol(i) = _Liste_sol(i + 1)
                        _Liste_sol(i + 1) = MatériauAide
                        UpdateListe_Sol()
                        ' Setting SelectedItem raises SelectedIndexChanged, which hides BT_DOWN if
                        ' the moved entry is now last.
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i + 1)
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf Chape = True Then
                While i <> _Liste_chape.Count + 1
                    'on recherche l'index dans notre liste
                    If _Liste_chape(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit descendu
                        MatériauAide = _Liste_chape(i)
                        _Liste_chape(i) = _Liste_chape(i + 1)
                        _Liste_chape(i + 1) = MatériauAide
                        UpdateListe_Chape()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i + 1)
                        Exit While
                    End If
                    i += 1
                End While

            ElseIf dalle_plancher = True Then
                While i <> _Liste_dalle_plancher.Count + 1
                    'on recherche l'index dans notre liste
                    If _Liste_dalle_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit descendu
                        MatériauAide = _Liste_dalle_plancher(i)
                        _Liste_dalle_plancher(i) = _Liste_dalle_plancher(i + 1)
                        _Liste_dalle_plancher(i + 1) = MatériauAide
                        UpdateListe_dalle_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i + 1)
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf Iso_plancher = True Then
                While i <> _Liste_Iso_plancher.Count + 1
                    'on recherche l'index dans notre liste
                    If _Liste_Iso_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit descendu
                        MatériauAide = _Liste_Iso_plancher(i)
                        _Liste_Iso_plancher(i) = _Liste_Iso_plancher(i + 1)
                        _Liste_Iso_plancher(i + 1) = MatériauAide
                        UpdateListe_iso_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i + 1)
                        Exit While
                    End If
                    i += 1
                End While
            ElseIf revet_plancher = True Then
                While i <> _Liste_revet_plancher.Count + 1
                    'on recherche l'index dans notre liste
                    If _Liste_revet_plancher(i).Nom = LB_ListMatériau.SelectedItem Then
                        'on échange les valeurs pour que le matériau soit descendu
                        MatériauAide = _Liste_revet_plancher(i)
                        _Liste_revet_plancher(i) = _Liste_revet_plancher(i + 1)
                        _Liste_revet_plancher(i + 1) = MatériauAide
                        UpdateListe_revet_plancher()
                        LB_ListMatériau.SelectedItem = LB_ListMatériau.Items.Item(i + 1)
                        Exit While
                    End If
                    i += 1
                End While
            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Closing raises FormClosing, which saves all five lists and then calls DepAcceuilPlancher's
    ''' refresh methods.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Me.Close()
    End Sub
End Class
