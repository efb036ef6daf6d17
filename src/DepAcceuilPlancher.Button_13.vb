Imports PrireNo.Module1
Imports PrireNo.Module3


Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

#Region "Compositions"

    ''' <summary>
    ''' Button_13_Click reads entry 3 of whichever of these lists is active. That list must be
    ''' assigned and hold at least four materials before the button is clicked, or the read throws.
    ''' </summary>

    ''' <summary>
    ''' Copies the fourth material (index 3) of the active layer's list into the selected row, then
    ''' ends the selection. Screed, slab, insulation and covering fill rows 1 to 8 with type, name,
    ''' thickness and conductivity. Subsoil fills rows 2 to 9 and leaves thickness alone. If no
    ''' layer flag or no matching row flag is set, no text box changes, but the reset at the end
    ''' still runs.
    ''' </summary>
    Private Sub Button_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_13.Click
        ' Runs before any list read, so its effect stands even when a list read below throws. In
        ' that case the layer flag stays set and Dispo is not changed.
        effacerButtons_10()
        ' This is hidden before any copy, so it stays hidden even when nothing is written.
        BT_retour.Visible = False
        ' Screed is checked before slab, insulation, covering and subsoil. If more than one is
        ' set, only the first is applied.
        If ChapeSelec = True Then
            ' B9 has no branch here or in the slab, insulation and covering blocks, so row 9 is
            ' never written for these layer kinds.
            If B1 = True Then
                ' Liste_Chape_Interm(3) is the default-property form of Item(3). A short or
                ' unassigned list throws on the first of the four reads. The list does not change
                ' within the branch, so a row gets all four boxes or none.
                TB_typecomp_1.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(3).Nom
                ' Epbase goes into the thickness box. It is assigned to Text directly, with no
                ' formatting step, so the box shows the value as that assignment converts it.
                TB_ep_1.Text = Liste_Chape_Interm(3).Epbase
                ' lambda fills the conductivity box, the fourth field of the row. Only the four
                ' non-subsoil layers write all four fields.
                TB_lambda_1.Text = Liste_Chape_Interm(3).lambda
            ElseIf B2 = True Then
                ' Row flags are tested from B1 upward, and the first True one wins. Example:
                ' ChapeSelec with B2 and B7 True fills row 2 only, and row 7 keeps its previous
                ' text.
                TB_typecomp_2.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Chape_Interm(3).Nom
                TB_ep_2.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_2.Text = Liste_Chape_Interm(3).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Chape_Interm(3).Nom
                TB_ep_3.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_3.Text = Liste_Chape_Interm(3).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Chape_Interm(3).Nom
                TB_ep_4.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_4.Text = Liste_Chape_Interm(3).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Chape_Interm(3).Nom
                TB_ep_5.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_5.Text = Liste_Chape_Interm(3).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Chape_Interm(3).Nom
                TB_ep_6.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_6.Text = Liste_Chape_Interm(3).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Chape_Interm(3).Nom
                TB_ep_7.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_7.Text = Liste_Chape_Interm(3).lambda
            ElseIf B8 = True Then
                ' This is the last row branch for screed. With ChapeSelec set and only B9 True, no
                ' box changes, but the flags are still reset below, so the screed choice is
                ' dropped.
                TB_typecomp_8.Text = Liste_Chape_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Chape_Interm(3).Nom
                TB_ep_8.Text = Liste_Chape_Interm(3).Epbase
                TB_lambda_8.Text = Liste_Chape_Interm(3).lambda
            End If
        ElseIf DalleSelec = True Then
            ' Reached only when ChapeSelec is False. It uses the same row layout as the screed
            ' block, with Liste_Dalle_Interm as the source. Example: DalleSelec and B4 True put
            ' the fourth slab material into TB_typecomp_4, TB_typemat_4, TB_ep_4 and TB_lambda_4.
            If B1 = True Then
                TB_typecomp_1.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_1.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_1.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_2.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_2.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_3.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_3.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_4.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_4.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_5.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_5.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_6.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_6.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_7.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_7.Text = Liste_Dalle_Interm(3).lambda
            ElseIf B8 = True Then
                ' This is the last slab row. A lone B9 leaves the slab material uncopied, and the
                ' slab selection is still cleared below.
                TB_typecomp_8.Text = Liste_Dalle_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Dalle_Interm(3).Nom
                TB_ep_8.Text = Liste_Dalle_Interm(3).Epbase
                TB_lambda_8.Text = Liste_Dalle_Interm(3).lambda
            End If
        ElseIf IsoSelec = True Then
            ' Reached only when neither screed nor slab is selected. Example: with IsoSelec and
            ' RevetSelec both True, this block runs and Liste_Revet_Interm is not read. Both flags
            ' are cleared at the end.
            If B1 = True Then
                ' TypeMat goes into the TB_typecomp box and Nom into TB_typemat in every block, so
                ' changing that pairing means changing it in all of them.
                TB_typecomp_1.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Iso_Interm(3).Nom
                TB_ep_1.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_1.Text = Liste_Iso_Interm(3).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Iso_Interm(3).Nom
                TB_ep_2.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_2.Text = Liste_Iso_Interm(3).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Iso_Interm(3).Nom
                TB_ep_3.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_3.Text = Liste_Iso_Interm(3).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Iso_Interm(3).Nom
                TB_ep_4.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_4.Text = Liste_Iso_Interm(3).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Iso_Interm(3).Nom
                TB_ep_5.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_5.Text = Liste_Iso_Interm(3).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Iso_Interm(3).Nom
                TB_ep_6.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_6.Text = Liste_Iso_Interm(3).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Iso_Interm(3).Nom
                TB_ep_7.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_7.Text = Liste_Iso_Interm(3).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Iso_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Iso_Interm(3).Nom
                TB_ep_8.Text = Liste_Iso_Interm(3).Epbase
                TB_lambda_8.Text = Liste_Iso_Interm(3).lambda
            End If
        ElseIf RevetSelec = True Then
            ' Reached only when screed, slab and insulation are all unselected. Liste_Revet_Interm
            ' can be short or Nothing without raising an exception, as long as this block is never
            ' entered with one of B1 to B8 True.
            If B1 = True Then
                ' Row 1 is reachable here and in the three blocks above, so row 1 can take a
                ' material from any list except Liste_Sol_Interm.
                TB_typecomp_1.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_1.Text = Liste_Revet_Interm(3).Nom
                TB_ep_1.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_1.Text = Liste_Revet_Interm(3).lambda
            ElseIf B2 = True Then
                TB_typecomp_2.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Revet_Interm(3).Nom
                TB_ep_2.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_2.Text = Liste_Revet_Interm(3).lambda
            ElseIf B3 = True Then
                TB_typecomp_3.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Revet_Interm(3).Nom
                TB_ep_3.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_3.Text = Liste_Revet_Interm(3).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Revet_Interm(3).Nom
                TB_ep_4.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_4.Text = Liste_Revet_Interm(3).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Revet_Interm(3).Nom
                TB_ep_5.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_5.Text = Liste_Revet_Interm(3).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Revet_Interm(3).Nom
                TB_ep_6.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_6.Text = Liste_Revet_Interm(3).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Revet_Interm(3).Nom
                TB_ep_7.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_7.Text = Liste_Revet_Interm(3).lambda
            ElseIf B8 = True Then
                ' This ends the last block that fills four boxes. Only the subsoil rows follow,
                ' and they skip thickness.
                TB_typecomp_8.Text = Liste_Revet_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Revet_Interm(3).Nom
                TB_ep_8.Text = Liste_Revet_Interm(3).Epbase
                TB_lambda_8.Text = Liste_Revet_Interm(3).lambda
            End If
        ElseIf SolSelec = True Then
            ' B1 has no branch here, so row 1 never receives a subsoil material. If B1 is the only
            ' row flag set, nothing is copied.
            If B2 = True Then
                ' Thickness is not copied for subsoil. TB_ep_2 keeps whatever it held, such as an
                ' Epbase copied into row 2 earlier from another layer.
                TB_typecomp_2.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_2.Text = Liste_Sol_Interm(3).Nom
                ' lambda is the last of the three fields. Every subsoil branch, from B2 to B9,
                ' follows this same three-box pattern.
                TB_lambda_2.Text = Liste_Sol_Interm(3).lambda
            ElseIf B3 = True Then
                ' Reached only when B2 is False. The subsoil rows are shifted by one against the
                ' other layers: they run from 2 to 9 instead of 1 to 8, so the two ranges share
                ' rows 2 to 8.
                TB_typecomp_3.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_3.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_3.Text = Liste_Sol_Interm(3).lambda
            ElseIf B4 = True Then
                TB_typecomp_4.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_4.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_4.Text = Liste_Sol_Interm(3).lambda
            ElseIf B5 = True Then
                TB_typecomp_5.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_5.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_5.Text = Liste_Sol_Interm(3).lambda
            ElseIf B6 = True Then
                TB_typecomp_6.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_6.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_6.Text = Liste_Sol_Interm(3).lambda
            ElseIf B7 = True Then
                TB_typecomp_7.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_7.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_7.Text = Liste_Sol_Interm(3).lambda
            ElseIf B8 = True Then
                TB_typecomp_8.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_8.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_8.Text = Liste_Sol_Interm(3).lambda
            ElseIf B9 = True Then
                ' Tested last, so row 9 is filled only when B2 to B8 are all False. No other layer
                ' in this method writes the row 9 boxes.
                TB_typecomp_9.Text = Liste_Sol_Interm(3).TypeMat
                TB_typemat_9.Text = Liste_Sol_Interm(3).Nom
                TB_lambda_9.Text = Liste_Sol_Interm(3).lambda
            End If

        End If
        ' Only the layer flags are cleared. B1 to B9 keep their values, so the row choice carries
        ' into the next selection. A further click before a layer is chosen again copies nothing.
        Dispo = True
        ' All five layer flags are cleared, not just the one used. Example: with SolSelec and
        ' DalleSelec both True, only Liste_Dalle_Interm is copied, and both flags end False.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' After this point Dispo is True and no layer flag is set, whether or not any box was
        ' written on this click.
        SolSelec = False
    End Sub

#End Region



End Class
