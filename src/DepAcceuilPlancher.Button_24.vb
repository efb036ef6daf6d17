Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the fifteenth material (index 14) of the selected layer's list into the row whose B
    ''' flag is set, then clears the layer selection. Nothing is copied unless one layer flag and
    ''' one matching row flag are set, but the reset at the end still runs.
    ''' </summary>
    Private Sub Button_24_Click(sender As System.Object, e As System.EventArgs) Handles Button_24.Click
        ' Called first on every click, before any flag is read, so it runs even when nothing ends
        ' up copied.
        effacerButtons_10()
        ' Hidden on every click, whether or not a row was filled.
        Me.BT_retour.Visible = False
        ' Layer flags are tested in this order and only the first one set is used. If several were
        ' set, the later ones are ignored.
        If ChapeSelec = True Then
            ' Row flags are tested from B1 upward, so the lowest set row gets the copy. This layer
            ' fills rows 1 to 8 only, and a set B9 copies nothing here.
            If B1 = True Then
                ' The index is fixed at 14, so the list must hold at least fifteen entries for
                ' this read to find an item. All four boxes of the row read the same entry.
                TB_typecomp_1.Text = Liste_Chape_Interm.Item(14).TypeMat
                ' The row's typecomp box is filled from TypeMat and its typemat box from Nom, so
                ' box names and property names are crossed. Every other row and layer below keeps
                ' this same pairing, so a change to one row has to be made in all of them to stay
                ' consistent.
                TB_typemat_1.Text = Liste_Chape_Interm.Item(14).Nom
                ' Epbase goes into the row's ep box. The Sol layer further down has no such line,
                ' so only the first four layer blocks write to the ep boxes.
                TB_ep_1.Text = Liste_Chape_Interm.Item(14).Epbase
                ' No Try block wraps these reads. If Item(14) cannot be read, the exception leaves
                ' the handler here, before Dispo and the layer flags are reset, so the layer
                ' selection stays set for the next click.
                TB_lambda_1.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B2 = True Then
                ' Reached only when B1 is False. For example, with B2 and B5 both set, row 2 is
                ' filled here and row 5 is left untouched by this click.
                TB_typecomp_2.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_2.Text = Liste_Chape_Interm.Item(14).Epbase
                ' Each row writes its four boxes in the same order as row 1, and the number suffix
                ' on every box matches the B flag that chose the branch.
                TB_lambda_2.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_3.Text = Liste_Chape_Interm.Item(14).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_4.Text = Liste_Chape_Interm.Item(14).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_5.Text = Liste_Chape_Interm.Item(14).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_6.Text = Liste_Chape_Interm.Item(14).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_7.Text = Liste_Chape_Interm.Item(14).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm.Item(14).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Chape_Interm.Item(14).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm.Item(14).Nom
                TB_ep_8.Text = Liste_Chape_Interm.Item(14).Epbase
                ' Row 8 is the last row this layer can fill. If only B9 is set, control fails
                ' every test in this block and goes straight on to the reset.
                TB_lambda_8.Text = Liste_Chape_Interm.Item(14).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False and DalleSelec is True. The row tests and box
            ' layout match the block above, and only the source changes to Liste_Dalle_Interm,
            ' which needs its own fifteenth entry.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm.Item(14).Nom
                ' Each of the five layers reads its entry at the same fixed index 14, but from its
                ' own list. One list holding fifteen entries does not make this read succeed for
                ' another layer.
                TB_ep_1.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_2.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_3.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_4.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_5.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_6.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_7.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm.Item(14).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Dalle_Interm.Item(14).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm.Item(14).Nom
                TB_ep_8.Text = Liste_Dalle_Interm.Item(14).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm.Item(14).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Needs ChapeSelec and DalleSelec both False. For example, with DalleSelec and
            ' IsoSelec both True, the Dalle block above runs and this one is skipped, though both
            ' flags are cleared at the end.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_1.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_2.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_3.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_4.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_5.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_6.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_7.Text = Liste_Iso_Interm.Item(14).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm.Item(14).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm.Item(14).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm.Item(14).Nom
                TB_ep_8.Text = Liste_Iso_Interm.Item(14).Epbase
                ' Row 8 again closes the chain for this layer. Higher rows are never looked at
                ' once a lower flag is found set.
                TB_lambda_8.Text = Liste_Iso_Interm.Item(14).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Reached only when the three layer flags above are all False. It reads
            ' Liste_Revet_Interm with the same eight rows and four boxes.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_1.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_2.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_3.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_4.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_5.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_6.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_7.Text = Liste_Revet_Interm.Item(14).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm.Item(14).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Revet_Interm.Item(14).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm.Item(14).Nom
                TB_ep_8.Text = Liste_Revet_Interm.Item(14).Epbase
                ' Like the three layers above, this block fills at most one row per click, because
                ' the ElseIf chain stops at the first set flag.
                TB_lambda_8.Text = Liste_Revet_Interm.Item(14).lambda
            End If
        ElseIf SolSelec = True Then
            ' This layer starts its tests at B2, not B1, and goes up to B9. For example, with B1
            ' and B3 both set, the other layers would fill row 1, but here B1 is never read and
            ' row 3 is filled.
            If B2 = True Then
                TB_typecomp_2.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm.Item(14).Nom
                ' Only three boxes are written for this layer. TB_ep_2 is not assigned in this
                ' block, so its text is not set from the list here.
                TB_lambda_2.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm.Item(14).Nom
                TB_lambda_3.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm.Item(14).Nom
                TB_lambda_4.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm.Item(14).Nom
                TB_lambda_5.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm.Item(14).Nom
                TB_lambda_6.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm.Item(14).Nom
                TB_lambda_7.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm.Item(14).Nom
                ' Row 8 still writes three boxes here. The pattern for this layer is the same on
                ' every row from 2 to 9.
                TB_lambda_8.Text = Liste_Sol_Interm.Item(14).lambda
            ElseIf B9 = True Then
                ' Row 9 can be filled only through this layer, since no other layer block tests
                ' B9.
                TB_typecomp_9.Text = Liste_Sol_Interm.Item(14).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm.Item(14).Nom
                ' A click with SolSelec set and only B1 set falls through this block without
                ' changing any box.
                TB_lambda_9.Text = Liste_Sol_Interm.Item(14).lambda
            End If
        End If
        ' Set to True on every click, even when no row was filled.
        Dispo = True
        ' Only the layer flags are cleared here. B1 to B9 keep their values, so the row choice
        ' stays until other code changes it. A second click before a new layer is picked falls
        ' through every branch and copies nothing.
        ChapeSelec = False
        ' Every layer flag is cleared, not only the one that was used. A second flag that was set
        ' but skipped by the If chain above is dropped as well.
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' None of these assignments reads another flag, so their order does not matter. Afterwards
        ' the five layer flags are all False and Dispo is True, whichever branch ran.
        SolSelec = False
    End Sub

End Class
