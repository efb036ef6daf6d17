' Loads the intermediate wall's three material catalogues from XML files in the bibpath folder
' into lists of Matériau kept on the form, and sets up the input table when the user picks how
' many components the wall has. Each of the three loaders reads a user library file when it exists
' and otherwise falls back to the matching "_ini" file, replacing the whole list with what it
' reads. The combo-box handler first runs the clearing routines effacerButtons_10 and effschéma.
' For the chosen count n it then calls effacertableau, shows the controls of rows 2 to n, swaps
' the table picture and sets the thickness boxes of rows n+1 to 9 to "0".
Imports System.IO
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic.PowerPacks.Vs
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

#Region "Déclaration des variables"

    'Déclaration de la colonne de matériaux du mur interm
    Private _Liste_Iso_Interm As List(Of Matériau)
    ''' <summary>
    ''' Filled by Deserialisation_Iso_Interm and Nothing until that loader has run. The getter hands
    ''' out the list object itself, so a caller that adds or removes items changes the list the form
    ''' holds. The setter stores the given reference without copying it.
    ''' </summary>
    Public Property Liste_Iso_Interm() As List(Of Matériau)
        Get
            Return Me._Liste_Iso_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
           Me._Liste_Iso_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field filled by Deserialisation_StrucPort_Interm from Bibli_StrucPort.xml or its
    ''' _ini fallback. Like the other two lists it stays Nothing until its loader runs and is shared
    ''' by reference with anyone who reads the property.
    ''' </summary>
    Private _Liste_StrucPort_Interm As List(Of Matériau)
    Public Property Liste_StrucPort_Interm() As List(Of Matériau)
        Get
            Return Me._Liste_StrucPort_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            Me._Liste_StrucPort_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field filled by Deserialisation_Habillage_Interm. It follows the same rules as the
    ''' other two lists: Nothing before loading, replaced as a whole on each load, shared by
    ''' reference through the property.
    ''' </summary>
    Private _Liste_Habillage_Interm As List(Of Matériau)
    Public Property Liste_Habillage_Interm() As List(Of Matériau)
        Get
            Return Me._Liste_Habillage_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            Me._Liste_Habillage_Interm = value
        End Set
    End Property


#End Region


#Region "Chargement des bibliothèques dans le mur intermédiaire"

    ''' <summary>
    ''' Replaces Liste_Iso_Interm with the contents of Bibli_Iso_mur.xml, or of
    ''' Bibli_Iso_mur_ini.xml when the first is absent. If the fallback is missing too,
    ''' File.OpenRead throws FileNotFoundException before the assignment, so the property keeps its
    ''' previous value and the exception reaches the caller.
    ''' </summary>
    Sub Deserialisation_Iso_Interm()

        ' File.Exists returns False not only for a missing file but also when the path cannot be
        ' checked, for example when access to the folder is denied. In those cases the code goes
        ' on to the _ini file instead.
        If File.Exists(bibpath & "\Bibli_Iso_mur.xml") Then

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_Iso_mur.xml")
            ' The serializer is built for List(Of Matériau), so the file's root element must be
            ' the one XmlSerializer uses for that list type. A file of another shape, or malformed
            ' XML, makes Deserialize throw InvalidOperationException; the Using block still closes
            ' the stream.
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            ' Assigning through the property discards any list loaded earlier, so calling this
            ' method twice reloads from disk rather than appending to the existing list.
            Liste_Iso_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        Else

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_Iso_mur_ini.xml")
            ' Same reading as the branch above, with only the file name changed. Any change to how
            ' the XML is parsed has to be made in both branches.
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Iso_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        End If

    End Sub


    ''' <summary>
    ''' Same pattern as Deserialisation_Iso_Interm, applied to Liste_StrucPort_Interm.
    ''' Bibli_StrucPort.xml is preferred, and Bibli_StrucPort_ini.xml is read only when the first
    ''' file does not exist. If neither file exists, OpenRead throws and the list is left unchanged.
    ''' </summary>
    Sub Deserialisation_StrucPort_Interm()

        ' Unlike the insulation files, these names carry no "_mur" part. Renaming any of the
        ' library files means changing both the Exists test and the OpenRead path, which repeat
        ' the same string.
        If File.Exists(bibpath & "\Bibli_StrucPort.xml") Then

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_StrucPort.xml")
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            ' The whole list is replaced, so items a caller added to the previous list object are
            ' not carried over.
            Liste_StrucPort_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        Else

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_StrucPort_ini.xml")
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_StrucPort_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        End If

    End Sub


    ''' <summary>
    ''' Same pattern again, for Liste_Habillage_Interm. Bibli_Habillage.xml is preferred over
    ''' Bibli_Habillage_ini.xml, and a missing fallback file raises FileNotFoundException out of
    ''' this method.
    ''' </summary>
    Sub Deserialisation_Habillage_Interm()

        If File.Exists(bibpath & "\Bibli_Habillage.xml") Then

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_Habillage.xml")
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            ' A successful read always leaves a new list object here; an exception at any earlier
            ' step leaves the previous value in place.
            Liste_Habillage_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        Else

            'Dé-sérialisation de la base
            Using flux As System.IO.Stream = System.IO.File.OpenRead(bibpath & "\Bibli_Habillage_ini.xml")
            Dim AMSerialiseur As XmlSerializer = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Habillage_Interm = CType(AMSerialiseur.Deserialize(flux), List(Of Matériau))
            End Using

        End If

    End Sub

#End Region

#Region "Choix du nombre de composants"

    ''' <summary>
    ''' Runs on every selection change of CB_nombre_comp, including changes made from code. It
    ''' compares the exact item text, underscores and spaces included, so an item whose text matches
    ''' none of the nine strings leads only to the two clearing calls. Each count is a separate If
    ''' rather than ElseIf; since the text can equal only one string, at most one block runs.
    ''' </summary>
    Private Sub Nbrecomposant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_nombre_comp.SelectedIndexChanged

        'On efface les boutons précédents
        effacerButtons_10()
        ' Both clearing calls come before any branch, so a new count starts from the cleared state
        ' whatever was shown before. No branch below ever sets Visible to False; they only reveal
        ' rows.
        effschéma()

        ' No branch shows or hides any row 1 control. A branch changes only the table picture, the
        ' row 2 to n controls and the thickness text of the unused rows.
        If CB_nombre_comp.Text = "_ 1 composant _" Then

            ' Each branch calls effacertableau before touching the controls and setting the
            ' picture.
            effacertableau()
            ' Each branch picks the framing image that matches its count, encadré_1 through
            ' encadré_9.
            PB_tableau.Image = My.Resources.encadré_1
            ' Rows 2 to 9 are unused with a single component, so their thicknesses are set to "0".
            ' Only the TB_ep text is reset; the lambda, type and resistance boxes of those rows
            ' keep whatever they held.
            TB_ep_2.Text = "0"
            TB_ep_3.Text = "0"
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If


        ' Each shown row has ten controls: a button, five text boxes (ep, lambda, typecomp,
        ' typemat, Rcomp) and four labels. Each larger count repeats the rows of the smaller ones
        ' and adds one more, so adding a control to a row means editing every block from its row
        ' upward.
        If CB_nombre_comp.Text = "_ 2 composants _" Then
            effacertableau()
            ' Row 2 becomes visible here. TB_ep_3 to TB_ep_9, seven boxes, are then zeroed below.
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            PB_tableau.Image = My.Resources.encadré_2
            TB_ep_3.Text = "0"
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If


        ' With three components, rows 2 and 3 are shown, which is twenty controls. The six boxes
        ' TB_ep_4 to TB_ep_9 get "0", so rows 1 to 3 keep their entered thickness and the other
        ' six are zero.
        If CB_nombre_comp.Text = "_ 3 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            PB_tableau.Image = My.Resources.encadré_3
            ' Zeroing starts at row n+1, here 4, and always runs through row 9.
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Four components: rows 2 to 4 become visible, thirty controls, and the five thickness
        ' boxes of rows 5 to 9 are reset.
        If CB_nombre_comp.Text = "_ 4 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            PB_tableau.Image = My.Resources.encadré_4
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Five components: rows 2 to 5 are shown and the four boxes TB_ep_6 to TB_ep_9 are set to
        ' "0".
        If CB_nombre_comp.Text = "_ 5 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            Button_5.Visible = True
            TB_ep_5.Visible = True
            TB_lambda_5.Visible = True
            TB_typecomp_5.Visible = True
            TB_typemat_5.Visible = True
            TB_Rcomp_5.Visible = True
            LB_ep_5.Visible = True
            LB_epunit_5.Visible = True
            LB_lambda_5.Visible = True
            LB_lambdaunit_5.Visible = True
            PB_tableau.Image = My.Resources.encadré_5
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Six components: rows 2 to 6 are shown, fifty controls, and only rows 7 to 9 have their
        ' thickness zeroed.
        If CB_nombre_comp.Text = "_ 6 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            Button_5.Visible = True
            TB_ep_5.Visible = True
            TB_lambda_5.Visible = True
            TB_typecomp_5.Visible = True
            TB_typemat_5.Visible = True
            TB_Rcomp_5.Visible = True
            LB_ep_5.Visible = True
            LB_epunit_5.Visible = True
            LB_lambda_5.Visible = True
            LB_lambdaunit_5.Visible = True
            Button_6.Visible = True
            TB_ep_6.Visible = True
            TB_lambda_6.Visible = True
            TB_typecomp_6.Visible = True
            TB_typemat_6.Visible = True
            TB_Rcomp_6.Visible = True
            LB_ep_6.Visible = True
            LB_epunit_6.Visible = True
            LB_lambda_6.Visible = True
            LB_lambdaunit_6.Visible = True
            PB_tableau.Image = My.Resources.encadré_6
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Seven components: rows 2 to 7 are shown, and only TB_ep_8 and TB_ep_9 are reset.
        If CB_nombre_comp.Text = "_ 7 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            Button_5.Visible = True
            TB_ep_5.Visible = True
            TB_lambda_5.Visible = True
            TB_typecomp_5.Visible = True
            TB_typemat_5.Visible = True
            TB_Rcomp_5.Visible = True
            LB_ep_5.Visible = True
            LB_epunit_5.Visible = True
            LB_lambda_5.Visible = True
            LB_lambdaunit_5.Visible = True
            Button_6.Visible = True
            TB_ep_6.Visible = True
            TB_lambda_6.Visible = True
            TB_typecomp_6.Visible = True
            TB_typemat_6.Visible = True
            TB_Rcomp_6.Visible = True
            LB_ep_6.Visible = True
            LB_epunit_6.Visible = True
            LB_lambda_6.Visible = True
            LB_lambdaunit_6.Visible = True
            Button_7.Visible = True
            TB_ep_7.Visible = True
            TB_lambda_7.Visible = True
            TB_typecomp_7.Visible = True
            TB_typemat_7.Visible = True
            TB_Rcomp_7.Visible = True
            LB_ep_7.Visible = True
            LB_epunit_7.Visible = True
            LB_lambda_7.Visible = True
            LB_lambdaunit_7.Visible = True
            PB_tableau.Image = My.Resources.encadré_7
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If


        ' Eight components: rows 2 to 8 are shown, seventy controls in all.
        If CB_nombre_comp.Text = "_ 8 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            Button_5.Visible = True
            TB_ep_5.Visible = True
            TB_lambda_5.Visible = True
            TB_typecomp_5.Visible = True
            TB_typemat_5.Visible = True
            TB_Rcomp_5.Visible = True
            LB_ep_5.Visible = True
            LB_epunit_5.Visible = True
            LB_lambda_5.Visible = True
            LB_lambdaunit_5.Visible = True
            Button_6.Visible = True
            TB_ep_6.Visible = True
            TB_lambda_6.Visible = True
            TB_typecomp_6.Visible = True
            TB_typemat_6.Visible = True
            TB_Rcomp_6.Visible = True
            LB_ep_6.Visible = True
            LB_epunit_6.Visible = True
            LB_lambda_6.Visible = True
            LB_lambdaunit_6.Visible = True
            Button_7.Visible = True
            TB_ep_7.Visible = True
            TB_lambda_7.Visible = True
            TB_typecomp_7.Visible = True
            TB_typemat_7.Visible = True
            TB_Rcomp_7.Visible = True
            LB_ep_7.Visible = True
            LB_epunit_7.Visible = True
            LB_lambda_7.Visible = True
            LB_lambdaunit_7.Visible = True
            Button_8.Visible = True
            TB_ep_8.Visible = True
            TB_lambda_8.Visible = True
            TB_typecomp_8.Visible = True
            TB_typemat_8.Visible = True
            TB_Rcomp_8.Visible = True
            LB_ep_8.Visible = True
            LB_epunit_8.Visible = True
            LB_lambda_8.Visible = True
            LB_lambdaunit_8.Visible = True
            PB_tableau.Image = My.Resources.encadré_8
            ' Only row 9 lies beyond eight components, so it is the single thickness reset in this
            ' branch.
            TB_ep_9.Text = "0"

        End If


        ' Nine is the largest choice. All rows 2 to 9 are shown, 8 × 10 = 80 controls, and no
        ' thickness is zeroed because every row is in use.
        If CB_nombre_comp.Text = "_ 9 composants _" Then
            effacertableau()
            Button_2.Visible = True
            TB_ep_2.Visible = True
            TB_lambda_2.Visible = True
            TB_typecomp_2.Visible = True
            TB_typemat_2.Visible = True
            TB_Rcomp_2.Visible = True
            LB_ep_2.Visible = True
            LB_epunit_2.Visible = True
            LB_lambda_2.Visible = True
            LB_lambdaunit_2.Visible = True
            Button_3.Visible = True
            TB_ep_3.Visible = True
            TB_lambda_3.Visible = True
            TB_typecomp_3.Visible = True
            TB_typemat_3.Visible = True
            TB_Rcomp_3.Visible = True
            LB_ep_3.Visible = True
            LB_epunit_3.Visible = True
            LB_lambda_3.Visible = True
            LB_lambdaunit_3.Visible = True
            Button_4.Visible = True
            TB_ep_4.Visible = True
            TB_lambda_4.Visible = True
            TB_typecomp_4.Visible = True
            TB_typemat_4.Visible = True
            TB_Rcomp_4.Visible = True
            LB_ep_4.Visible = True
            LB_epunit_4.Visible = True
            LB_lambda_4.Visible = True
            LB_lambdaunit_4.Visible = True
            Button_5.Visible = True
            TB_ep_5.Visible = True
            TB_lambda_5.Visible = True
            TB_typecomp_5.Visible = True
            TB_typemat_5.Visible = True
            TB_Rcomp_5.Visible = True
            LB_ep_5.Visible = True
            LB_epunit_5.Visible = True
            LB_lambda_5.Visible = True
            LB_lambdaunit_5.Visible = True
            Button_6.Visible = True
            TB_ep_6.Visible = True
            TB_lambda_6.Visible = True
            TB_typecomp_6.Visible = True
            TB_typemat_6.Visible = True
            TB_Rcomp_6.Visible = True
            LB_ep_6.Visible = True
            LB_epunit_6.Visible = True
            LB_lambda_6.Visible = True
            LB_lambdaunit_6.Visible = True
            Button_7.Visible = True
            TB_ep_7.Visible = True
            TB_lambda_7.Visible = True
            TB_typecomp_7.Visible = True
            TB_typemat_7.Visible = True
            TB_Rcomp_7.Visible = True
            LB_ep_7.Visible = True
            LB_epunit_7.Visible = True
            LB_lambda_7.Visible = True
            LB_lambdaunit_7.Visible = True
            Button_8.Visible = True
            TB_ep_8.Visible = True
            TB_lambda_8.Visible = True
            TB_typecomp_8.Visible = True
            TB_typemat_8.Visible = True
            TB_Rcomp_8.Visible = True
            LB_ep_8.Visible = True
            LB_epunit_8.Visible = True
            LB_lambda_8.Visible = True
            LB_lambdaunit_8.Visible = True
            Button_9.Visible = True
            TB_ep_9.Visible = True
            TB_lambda_9.Visible = True
            TB_typecomp_9.Visible = True
            TB_typemat_9.Visible = True
            TB_Rcomp_9.Visible = True
            LB_ep_9.Visible = True
            LB_epunit_9.Visible = True
            LB_lambda_9.Visible = True
            LB_lambdaunit_9.Visible = True
            ' As in the other branches, the picture is set after the row controls are made
            ' visible. This branch has no zeroing step after it.
            PB_tableau.Image = My.Resources.encadré_9

        End If

    End Sub

#End Region


End Class
