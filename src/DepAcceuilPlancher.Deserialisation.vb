' Loads the floor-builder's material libraries from XML and keeps the form's layer grid and input
' labels in step with the user's combo box choices. Each loader looks first for the library file
' in GlobalVar.bibpath and falls back to the matching "_ini" file when it is absent, then replaces
' one shared list field with what it read. The component-count handler first calls
' effacerButtons_10 and effschéma, then reveals the controls for rows 2 to N and swaps the table
' picture. It also resets the thickness of row N and every row above it to "0". The configuration
' handler switches the two size inputs between length/width and area/perimeter and zeroes the
' related text boxes. The season handler only calls effschéma.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Déclaration des Variables"

#End Region

#Region "Sub et Function"


    ''' <summary>
    ''' Fills Liste_Chape_Interm from the user's chape library when Bibli_Chape.xml exists,
    ''' otherwise from Bibli_Chape_ini.xml. If neither file exists, File.OpenRead throws
    ''' FileNotFoundException, and nothing here catches it. File.Exists also returns False when the
    ''' path cannot be checked, for example when access is denied, so that case falls back to the
    ''' "_ini" file too.
    ''' </summary>
    Sub Deserialisation_Chape_Interm()
        If IO.File.Exists(GlobalVar.bibpath & "\Bibli_Chape.xml") Then
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Chape.xml")
            ' The serializer is built for List(Of Matériau), so the file's root element must be
            ' the one XmlSerializer writes for that list type. A file saved for another type makes
            ' Deserialize throw InvalidOperationException.
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            ' The field is assigned only after Deserialize has read the whole document, so a
            ' malformed file leaves the previous list in place. The Using block still closes the
            ' stream when Deserialize throws.
            Liste_Chape_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        Else
            Dim reader As Xml.Serialization.XmlSerializer
            ' Same read as the branch above, but on the "_ini" file, which is reached only when
            ' the user file is missing.
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Chape_ini.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Chape_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the chape loader: Bibli_Sol.xml first, else Bibli_Sol_ini.xml. It replaces
    ''' Liste_Sol_Interm as a whole, so any entries added to the old list in memory are lost on
    ''' reload.
    ''' </summary>
    Sub Deserialisation_Sol_Interm()
        If IO.File.Exists(GlobalVar.bibpath & "\Bibli_Sol.xml") Then
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Sol.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            ' A missing or malformed file throws out of this sub before this assignment, so the
            ' list keeps its earlier contents.
            Liste_Sol_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        Else
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Sol_ini.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Sol_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        End If

    End Sub
    ''' <summary>
    ''' Loads Liste_Dalle_Interm from Bibli_Dalle_Plancher.xml, falling back to
    ''' Bibli_Dalle_Plancher_ini.xml. The file names carry the "_Plancher" suffix that the chape and
    ''' sol files do not, so renaming one file means editing both strings in its branch.
    ''' </summary>
    Sub Deserialisation_Dalle_Interm()
        If IO.File.Exists(GlobalVar.bibpath & "\Bibli_Dalle_Plancher.xml") Then
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Dalle_Plancher.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Dalle_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        Else
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Dalle_Plancher_ini.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Dalle_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        End If

    End Sub
    ''' <summary>
    ''' Loads Liste_Iso_Interm from Bibli_Iso_Plancher.xml, or from Bibli_Iso_Plancher_ini.xml when
    ''' the user file is absent. Both branches build their own serializer with the same type
    ''' argument.
    ''' </summary>
    Sub Deserialisation_Iso_Interm()
        If IO.File.Exists(GlobalVar.bibpath & "\Bibli_Iso_Plancher.xml") Then
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Iso_Plancher.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Iso_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        Else
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Iso_Plancher_ini.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Iso_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Loads Liste_Revet_Interm from Bibli_Revet_Plancher.xml, or from Bibli_Revet_Plancher_ini.xml
    ''' otherwise. This is the last of the five loaders, and each one writes a different list field,
    ''' so the order in which they are called does not matter.
    ''' </summary>
    Sub Deserialisation_Revet_Interm()
        If IO.File.Exists(GlobalVar.bibpath & "\Bibli_Revet_Plancher.xml") Then
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Revet_Plancher.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Revet_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        Else
            Dim reader As Xml.Serialization.XmlSerializer
            Using file As System.IO.Stream = System.IO.File.OpenRead(GlobalVar.bibpath & "\Bibli_Revet_Plancher_ini.xml")
            reader = New Xml.Serialization.XmlSerializer(GetType(List(Of Matériau)))
            Liste_Revet_Interm = CType(reader.Deserialize(file), List(Of Matériau))
            End Using
        End If

    End Sub

#End Region

#Region "NbreComposant_SelectedIndexChanged"

    ''' <summary>
    ''' Rebuilds the visible layer grid whenever the component count changes. The two calls below
    ''' run before any text test, so they take effect even when the text matches none of the
    ''' branches. The Ifs are independent, but the text can equal only one literal, so at most one
    ''' branch runs. Row 1 is never touched here.
    ''' </summary>
    Private Sub Nbrecomposant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_nombre_comp.SelectedIndexChanged

            ' Runs first so that rows shown for an earlier, larger count do not stay visible when
            ' a smaller count is chosen.
            effacerButtons_10()
            effschéma()


            ' The match is exact, underscores and spaces included, so any change to the combo box
            ' items must be mirrored in these literals. For two components, row 2 is the last row:
            ' it gets its button, lambda, type boxes and lambda labels, but no thickness box or R
            ' box.
            If CB_nombre_comp.Text = "_ 2 composants _" Then
                effacertableau()
                Button_2.Visible = True
                TB_lambda_2.Visible = True
                TB_typecomp_2.Visible = True
                TB_typemat_2.Visible = True
                LB_lambda_2.Visible = True
                LB_lambdaunit_2.Visible = True
                ' Each branch swaps the table frame picture to the resource named after its count,
                ' here encadré_2.
                PB_tableau.Image = My.Resources.encadré_2

                ' TB_ep_2 is hidden for this count but is still set to "0", along with rows 3 to
                ' 8. This clears thicknesses typed under a larger count from boxes that are now
                ' hidden or last.
                TB_ep_2.Text = "0"
                TB_ep_3.Text = "0"
                TB_ep_4.Text = "0"
                TB_ep_5.Text = "0"
                TB_ep_6.Text = "0"
                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' Three components: row 2 is shown in full, including thickness, R and unit labels,
            ' and row 3 is the partial last row. Thicknesses 3 to 8 are then reset.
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
                TB_lambda_3.Visible = True
                TB_typecomp_3.Visible = True
                TB_typemat_3.Visible = True
                LB_lambda_3.Visible = True
                LB_lambdaunit_3.Visible = True
                PB_tableau.Image = My.Resources.encadré_3

                TB_ep_3.Text = "0"
                TB_ep_4.Text = "0"
                TB_ep_5.Text = "0"
                TB_ep_6.Text = "0"
                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' General rule, traced for N = 4: rows 2 and 3 get the full set of ten controls. Row 4
            ' gets six, the button plus its lambda, type and lambda-label controls. TB_ep_4 to
            ' TB_ep_8 become "0".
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

                ' The last row never shows TB_ep or TB_Rcomp, yet its thickness is forced to "0" a
                ' few lines below.
                Button_4.Visible = True
                TB_lambda_4.Visible = True
                TB_typecomp_4.Visible = True
                TB_typemat_4.Visible = True
                LB_lambda_4.Visible = True
                LB_lambdaunit_4.Visible = True
                PB_tableau.Image = My.Resources.encadré_4


                TB_ep_4.Text = "0"
                TB_ep_5.Text = "0"
                TB_ep_6.Text = "0"
                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' Five components: rows 2 to 4 are full, row 5 is partial, and thicknesses 5 to 8 are
            ' zeroed.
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

                ' Row 5 is the last row in this branch, so its thickness and R boxes and their
                ' labels stay hidden.
                Button_5.Visible = True
                TB_lambda_5.Visible = True
                TB_typecomp_5.Visible = True
                TB_typemat_5.Visible = True

                LB_lambda_5.Visible = True
                LB_lambdaunit_5.Visible = True
                PB_tableau.Image = My.Resources.encadré_5

                TB_ep_5.Text = "0"
                TB_ep_6.Text = "0"
                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' Six components: rows 2 to 5 are full, row 6 is partial, and TB_ep_6 to TB_ep_8 are
            ' reset.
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
                TB_lambda_6.Visible = True
                TB_typecomp_6.Visible = True
                TB_typemat_6.Visible = True

                LB_lambda_6.Visible = True
                LB_lambdaunit_6.Visible = True
                PB_tableau.Image = My.Resources.encadré_6


                TB_ep_6.Text = "0"
                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' Seven components: rows 2 to 6 are full, row 7 is partial, and only TB_ep_7 and
            ' TB_ep_8 are reset.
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
                TB_lambda_7.Visible = True
                TB_typecomp_7.Visible = True
                TB_typemat_7.Visible = True
                LB_lambda_7.Visible = True
                LB_lambdaunit_7.Visible = True
                PB_tableau.Image = My.Resources.encadré_7


                TB_ep_7.Text = "0"
                TB_ep_8.Text = "0"
            End If

            ' Eight components: rows 2 to 7 are full and row 8 is partial. TB_ep_8 is the only
            ' thickness reset.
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
                TB_lambda_8.Visible = True
                TB_typecomp_8.Visible = True
                TB_typemat_8.Visible = True
                LB_lambda_8.Visible = True
                LB_lambdaunit_8.Visible = True
                PB_tableau.Image = My.Resources.encadré_8
                ' TB_ep_8 is the highest thickness box any branch resets, which is why the
                ' nine-component branch below resets none.
                TB_ep_8.Text = "0"
            End If

            ' Nine components: rows 2 to 8 are all shown in full, including TB_ep_8 and
            ' TB_Rcomp_8. Row 9 gets only its button, lambda and type controls, and no thickness
            ' box is set to "0" in this branch.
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


                ' Row 9 is the highest row any branch reveals. No TB_ep_9 or TB_Rcomp_9 is used
                ' anywhere in this handler.
                Button_9.Visible = True
                TB_lambda_9.Visible = True
                TB_typecomp_9.Visible = True
                TB_typemat_9.Visible = True
                LB_lambda_9.Visible = True
                LB_lambdaunit_9.Visible = True
                PB_tableau.Image = My.Resources.encadré_9
            End If


    End Sub

#End Region

    ''' <summary>
    ''' Switches the two size inputs between a rectangle given by length and width and a floor given
    ''' by area and perimeter. Only the exact text "Dimension L x l" selects the rectangle. Any
    ''' other text, including an empty selection, falls to the area/perimeter labels.
    ''' </summary>
    Private Sub CB_choix_config_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_choix_config.SelectedIndexChanged
        If CB_choix_config.Text = "Dimension L x l" Then
            Label27.Text = "Longueur du Plancher"
            Label28.Text = "Largeur du Plancher"
            LB_box1.Text = "L ="
            LB_box2.Text = "l ="
            ' Only the first box's unit label changes, m for a length and m² for an area. The
            ' second box holds a width or a perimeter, both lengths, and its unit is not set here.
            LB_box1_unit.Text = "m"
        Else
            Label27.Text = "Aire du Plancher"
            Label28.Text = "Périmètre du Plancher"
            LB_box1.Text = "Aire ="
            LB_box2.Text = "Per ="
            LB_box1_unit.Text = "m²"
        End If
        ' Runs after either branch, so a value typed as a length is not read afterwards as an
        ' area, or the reverse. TB_Emur is reset too, whichever mode is chosen.
        TB_Emur.Text = "0"
        TB_Box1.Text = "0"
        TB_Box2.Text = "0"
    End Sub

    ''' <summary>
    ''' Winter and summer use different surface resistances, so a change marks the result stale.
    ''' </summary>
    Private Sub CB_HIVER_ETE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_HIVER_ETE.SelectedIndexChanged
        ' Only effschéma runs here. Unlike the configuration change, the season change leaves
        ' every input box as it was.
        effschéma()
    End Sub
End Class
