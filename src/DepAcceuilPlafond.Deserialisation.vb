' Loads four material libraries for the ceiling form from XML files in the bibpath folder, and
' adapts the component grid to the number of layers picked in CB_nombre_comp. Each
' Deserialisation_*_Interm routine prefers a user library file and falls back to a matching "_ini"
' file, replacing the whole Liste_*_Interm field with a List(Of Matériau) read by XmlSerializer.
' The selection handler first runs the clearing helpers. Then, for a count N, it makes the
' controls of rows 2 through N visible, shows the matching encadré picture and writes "0" into the
' thickness boxes of rows N+1 through 9. The four loaders share no state with one another, so they
' can run in any order; the handler reads only the combo box text and writes only to the form's
' controls.
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports System.Xml.Serialization
Imports System.IO

Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills Liste_Parement_Interm from Bibli_Parement.xml when that file exists in bibpath,
    ''' otherwise from Bibli_Parement_ini.xml. The existence test only picks which file to open. If
    ''' the "_ini" file is absent too, File.OpenRead throws FileNotFoundException, which is not
    ''' caught here, so it reaches the caller and the field keeps whatever list it held before.
    ''' </summary>
    Sub Deserialisation_Parement_Interm() ' création d'un sous programme
        ' The user file wins whenever it exists, even if it is empty or malformed; in that case
        ' Deserialize throws InvalidOperationException instead of falling back to the "_ini" file.
        If IO.File.Exists(bibpath & "\" & "Bibli_Parement.xml") Then
            ' Using disposes the stream when the block exits, including when deserialization
            ' throws, so a failed read does not leave the file handle open.
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Parement.xml")
            Dim mySerializer2 As XmlSerializer
            ' The serializer is built for List(Of Matériau), so the file's root element must match
            ' what that type serializes to; XML saved for another type fails to deserialize here.
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            ' The deserialized list replaces the field's list object outright rather than being
            ' added to it, so a reference taken to the old list before this call no longer
            ' reflects the library.
            Liste_Parement_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        Else
            ' Fallback branch, reached only when the user file is missing; it reads the same list
            ' shape from the "_ini" file, so both files must share one XML layout.
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Parement_ini.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Parement_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the facing loader, applied to Bibli_Dalle_Plafond.xml with
    ''' Bibli_Dalle_Plafond_ini.xml as fallback, filling Liste_Dalle_Interm; a missing fallback or
    ''' malformed XML throws to the caller in the same way.
    ''' </summary>
    Sub Deserialisation_Dalle_Interm() ' création d'un sous programme
        If IO.File.Exists(bibpath & "\" & "Bibli_Dalle_Plafond.xml") Then
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Dalle_Plafond.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Dalle_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        Else
            ' Reached only when Bibli_Dalle_Plafond.xml is absent; the "_ini" file must then
            ' exist, or OpenRead throws before the serializer is created.
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Dalle_Plafond_ini.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Dalle_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Loads Liste_Iso_Interm from Bibli_Iso_Plafond.xml, or from Bibli_Iso_Plafond_ini.xml when
    ''' the first file is absent; the list object is replaced, not merged.
    ''' </summary>
    Sub Deserialisation_Iso_Interm() ' création d'un sous programme
        If IO.File.Exists(bibpath & "\" & "Bibli_Iso_Plafond.xml") Then
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Iso_Plafond.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Iso_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        Else
            ' Fallback read for the insulation library, with the same shape and the same
            ' exceptions as the user file branch above.
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Iso_Plafond_ini.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Iso_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Loads Liste_Revet_Interm from Bibli_Revet_Plafond.xml, or from Bibli_Revet_Plafond_ini.xml
    ''' when the first file does not exist; a deserialization error leaves the previous list in
    ''' place.
    ''' </summary>
    Sub Deserialisation_Revet_Interm() ' création d'un sous programme
        If IO.File.Exists(bibpath & "\" & "Bibli_Revet_Plafond.xml") Then
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Revet_Plafond.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Revet_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        Else
            ' Fallback read for the covering library; this file must exist whenever the user copy
            ' is missing.
            Using myFileStream2 As Stream = File.OpenRead(bibpath & "\" & "Bibli_Revet_Plafond_ini.xml")
            Dim mySerializer2 As XmlSerializer
            mySerializer2 = New XmlSerializer(GetType(List(Of Matériau)))
            Liste_Revet_Interm = CType(mySerializer2.Deserialize(myFileStream2), List(Of Matériau))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Runs on every change of the component count. Separate If blocks compare the combo box text
    ''' with exact strings such as "_ 3 composants _", underscores and spaces included, and at most
    ''' one block can match because the strings differ. A text that matches none of them leaves only
    ''' the effects of the two helper calls. None of the branches touches any row-1 control.
    ''' </summary>
    Private Sub Nbrecomposant_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_nombre_comp.SelectedIndexChanged
        ' Both helpers run before any text is tested, so they also run when the text matches none
        ' of the nine expected values.
        effacerButtons_10()
        effschéma()
        ' With one component, no extra row is made visible, and all eight other thickness boxes
        ' receive "0". Whatever was typed earlier in rows 2 to 9 is overwritten.
        If CB_nombre_comp.Text = "_ 1 composant _" Then
            ' Each branch calls effacertableau before it sets any visibility. The handler itself
            ' only sets Visible to True and never sets it to False.
            effacertableau()
            PB_tableau.Image = My.Resources.encadré_1
            ' Only the thickness boxes are written, as the text "0"; the lambda, type and
            ' resistance boxes of the unused rows keep their contents.
            TB_ep_2.Text = "0"
            TB_ep_3.Text = "0"
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Two components: row 2's button, its five text boxes and its four labels become visible,
        ' and rows 3 to 9 get a zero thickness.
        If CB_nombre_comp.Text = "_ 2 composants _" Then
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
            ' The picture in PB_tableau follows the count, encadré_N for N components, and is
            ' assigned after the rows are made visible.
            PB_tableau.Image = My.Resources.encadré_2
            ' Zeroing starts at the first row past the chosen count; here that is row 3, so seven
            ' boxes from TB_ep_3 to TB_ep_9 are set to "0".
            TB_ep_3.Text = "0"
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Each larger count repeats the blocks of the smaller counts and adds one more row; three
        ' components show rows 2 and 3.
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

            ' Row 3 uses the same ten controls as row 2: the button; the thickness, lambda,
            ' component type, material type and resistance boxes; and four labels for thickness
            ' and lambda with their units.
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
            ' Example: with three components, rows 4 to 9 are not made visible, and six boxes,
            ' TB_ep_4 to TB_ep_9, are set to "0".
            TB_ep_4.Text = "0"
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Four components: rows 2, 3 and 4 are shown, and encadré_4 is displayed once row 4 is set
        ' up.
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

            ' Row 4 is the row added over the three-component case, with the same set of ten
            ' controls.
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

            ' Worked case: 9 − 4 = 5 boxes, TB_ep_5 through TB_ep_9, are zeroed, so a thickness
            ' typed earlier in a dropped row is overwritten.
            TB_ep_5.Text = "0"
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Five components: rows 2 to 5 become visible, and encadré_5 is shown.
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

            ' Row 5 is added here on top of the rows used by the four-component case.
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

            ' 9 − 5 = 4 boxes are reset, from TB_ep_6 to TB_ep_9.
            TB_ep_6.Text = "0"
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Six components: rows 2 to 6 become visible, with the same ten controls per row as the
        ' smaller counts.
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

            ' Row 6 is the row added here; its controls follow the same naming with the suffix 6.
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
            ' encadré_6 matches six rows, and it is assigned before the remaining thickness boxes
            ' are cleared.
            PB_tableau.Image = My.Resources.encadré_6
            ' Three boxes remain outside the count, TB_ep_7 to TB_ep_9, and each receives "0".
            TB_ep_7.Text = "0"
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"

        End If

        ' Seven components: rows 2 to 7 are shown, and encadré_7 is displayed.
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

            ' Row 7 is added on top of the six-component layout.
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
            ' Only rows 8 and 9 lie past the count, so only two thickness boxes are reset.
            TB_ep_8.Text = "0"
            TB_ep_9.Text = "0"
        End If

        ' Eight components: rows 2 to 8 become visible, and encadré_8 is displayed.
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

            ' Row 8 is added on top of the seven-component layout, with the same ten controls as
            ' the other rows.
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
            ' Only TB_ep_9 lies past the chosen count, so it is the single box reset to "0".
            TB_ep_9.Text = "0"
        End If

        ' Nine is the highest count handled. Every row from 2 to 9 is made visible.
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

            ' Row 9 is the last row the form provides; its ten controls complete the grid.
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
            ' encadré_9 is the last picture. No thickness box is reset in this branch, since every
            ' row is in use and each keeps the value already typed.
            PB_tableau.Image = My.Resources.encadré_9
        End If
    End Sub

End Class
