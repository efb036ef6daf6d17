' Handles a click on Button_23 by writing one material layer into one of nine numbered rows of
' text boxes: component type, material name, thickness and lambda. The row written is the first of
' B1 through B9 that is True. When Dispo is False, that row gets a fixed air-gap entry. Otherwise
' it gets the entry at index 13 of whichever intermediate lists are flagged by ParementSelec,
' DalleSelec, IsoSelec or RevetSelec. Both paths call effacerButtons_10 and clear the four
' selection flags, and Dispo is set back to True at the end, so the flags and Dispo only ever
' describe the single click that consumes them.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The result depends entirely on shared form state (Dispo, B1 to B9, the four selection flags
    ''' and the four lists); sender and e are not read.
    ''' </summary>
    Private Sub Button_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_23.Click
        ' Hiding BT_retour is unconditional and happens before either branch, so it applies even
        ' when no row ends up being written.
        BT_retour.Visible = False

        ' With Dispo False, no list is consulted at all, and the selection flags are ignored apart
        ' from being cleared further down.
        If Dispo = False Then 'Si aucun revêtement de la liste n'est disponibles, alors on les efface.
            ' The ElseIf chain stops at the first True flag, so if B1 and B3 are both True only
            ' row 1 changes; if none is True, no text box is written but the flags are still
            ' cleared below.
            If B1 = True Then
                ' These four literal values are the same for every row, and the thickness "0" and
                ' lambda "0,022" go into the text boxes as text, with a comma as the decimal
                ' separator.
                TB_typecomp_1.Text = "Lame d'air"
                TB_typemat_1.Text = "Air"
                TB_ep_1.Text = "0"
                TB_lambda_1.Text = "0,022"
            ElseIf B2 = True Then
                TB_typecomp_2.Text = "Lame d'air"
                TB_typemat_2.Text = "Air"
                TB_ep_2.Text = "0"
                TB_lambda_2.Text = "0,022"
            ElseIf B3 = True Then
                TB_typecomp_3.Text = "Lame d'air"
                TB_typemat_3.Text = "Air"
                TB_ep_3.Text = "0"
                TB_lambda_3.Text = "0,022"
            ElseIf B4 = True Then
                TB_typecomp_4.Text = "Lame d'air"
                TB_typemat_4.Text = "Air"
                TB_ep_4.Text = "0"
                TB_lambda_4.Text = "0,022"
            ElseIf B5 = True Then
                TB_typecomp_5.Text = "Lame d'air"
                TB_typemat_5.Text = "Air"
                TB_ep_5.Text = "0"
                TB_lambda_5.Text = "0,022"
            ElseIf B6 = True Then
                TB_typecomp_6.Text = "Lame d'air"
                TB_typemat_6.Text = "Air"
                TB_ep_6.Text = "0"
                TB_lambda_6.Text = "0,022"
            ElseIf B7 = True Then
                TB_typecomp_7.Text = "Lame d'air"
                TB_typemat_7.Text = "Air"
                TB_ep_7.Text = "0"
                TB_lambda_7.Text = "0,022"
            ElseIf B8 = True Then
                TB_typecomp_8.Text = "Lame d'air"
                TB_typemat_8.Text = "Air"
                TB_ep_8.Text = "0"
                TB_lambda_8.Text = "0,022"
            ElseIf B9 = True Then
                TB_typecomp_9.Text = "Lame d'air"
                TB_typemat_9.Text = "Air"
                TB_ep_9.Text = "0"
                ' Row 9 is reached only when B1 through B8 are all False.
                TB_lambda_9.Text = "0,022"
            End If

            ' In this branch effacerButtons_10 runs after the row is written, while in the other
            ' branch it runs before; any change to it that touches the row text boxes would
            ' therefore act on different contents depending on Dispo.
            effacerButtons_10()

            ' All four selection flags are cleared even though nothing was copied from a list, so
            ' a later click starts with no category selected.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False

        Else 'Revêtement disponibles, on les propose.
            ' Called before any row is written here, so the values copied by the blocks below are
            ' written after it, and nothing later in this handler changes them.
            effacerButtons_10()

            ' The four category checks are separate If blocks, not an ElseIf chain, so when
            ' several flags are True the same row is written several times and the last block
            ' wins; for example, with ParementSelec and IsoSelec both True, the row ends up
            ' holding Liste_Iso_Interm's entry.
            If ParementSelec = True Then

                If B1 = True Then
                    ' Index 13 is fixed in this handler, so the list must already hold an entry at
                    ' that index whenever ParementSelec is True.
                    TB_typecomp_1.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm.Item(13).Nom
                    ' Epbase and lambda are assigned directly to Text; if they are numeric, Visual
                    ' Basic converts them to strings using the current culture, which decides the
                    ' decimal separator the row shows.
                    TB_ep_1.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_1.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_2.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_2.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_3.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_3.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_4.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_4.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_5.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_5.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_6.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_6.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_7.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_7.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_8.Text = Liste_Parement_Interm.Item(13).Epbase
                    TB_lambda_8.Text = Liste_Parement_Interm.Item(13).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Parement_Interm.Item(13).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm.Item(13).Nom
                    TB_ep_9.Text = Liste_Parement_Interm.Item(13).Epbase
                    ' The same four members are copied in every branch; only the target row
                    ' differs.
                    TB_lambda_9.Text = Liste_Parement_Interm.Item(13).lambda
                End If

            End If


            ' This block uses the same row-selection chain but reads Liste_Dalle_Interm; because
            ' it runs after the Parement block, it overwrites that block's row whenever both flags
            ' are True.
            If DalleSelec = True Then

                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_1.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_2.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_2.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_3.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_3.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_4.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_4.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_5.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_5.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_6.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_6.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_7.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_7.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_8.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_8.Text = Liste_Dalle_Interm.Item(13).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Dalle_Interm.Item(13).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm.Item(13).Nom
                    TB_ep_9.Text = Liste_Dalle_Interm.Item(13).Epbase
                    TB_lambda_9.Text = Liste_Dalle_Interm.Item(13).lambda
                End If

            End If


            ' This block reads Liste_Iso_Interm and runs after the Parement and Dalle blocks, so
            ' its entry replaces theirs in the same row when flags overlap.
            If IsoSelec = True Then

                If B1 = True Then
                    ' Like the other lists, Liste_Iso_Interm must have an entry at index 13 when
                    ' IsoSelec is True.
                    TB_typecomp_1.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_1.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_1.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_2.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_2.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_3.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_3.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_4.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_4.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_5.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_5.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_6.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_6.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_7.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_7.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_8.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_8.Text = Liste_Iso_Interm.Item(13).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Iso_Interm.Item(13).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm.Item(13).Nom
                    TB_ep_9.Text = Liste_Iso_Interm.Item(13).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm.Item(13).lambda
                End If
            End If


            ' This is the last of the four blocks, so when RevetSelec is True its index-13 entry
            ' is what the row finally shows, whatever the other three flags were.
            If RevetSelec = True Then

                If B1 = True Then
                    ' As in every block, B1 to B9 are read again here rather than cached, so each
                    ' block targets the same row only because nothing between the blocks changes
                    ' those flags.
                    TB_typecomp_1.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_1.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_1.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B2 = True Then
                    TB_typecomp_2.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_2.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_2.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B3 = True Then
                    TB_typecomp_3.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_3.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_3.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B4 = True Then
                    TB_typecomp_4.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_4.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_4.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B5 = True Then
                    TB_typecomp_5.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_5.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_5.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B6 = True Then
                    TB_typecomp_6.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_6.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_6.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B7 = True Then
                    TB_typecomp_7.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_7.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_7.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B8 = True Then
                    TB_typecomp_8.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_8.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_8.Text = Liste_Revet_Interm.Item(13).lambda
                ElseIf B9 = True Then
                    TB_typecomp_9.Text = Liste_Revet_Interm.Item(13).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm.Item(13).Nom
                    TB_ep_9.Text = Liste_Revet_Interm.Item(13).Epbase
                    TB_lambda_9.Text = Liste_Revet_Interm.Item(13).lambda
                End If
            End If

            ' The flags are cleared only after all four blocks have read them; clearing them any
            ' earlier would make the later blocks skip their copy.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
        End If

        ' This line runs after both branches, so a False Dispo affects exactly one click, and the
        ' air-gap path is taken again only if something sets Dispo to False before the next click.
        Dispo = True 'to bring it back to true for the next time...
    End Sub

End Class
