' Handles a click on Button_24 of a form whose nine numbered rows each show four text boxes:
' typecomp, typemat, ep and lambda. The target row comes from the form-level flags B1 to B9. The
' value source comes from Dispo and the four category flags ParementSelec, DalleSelec, IsoSelec
' and RevetSelec, all set by code outside this handler. When Dispo is False the row gets fixed
' literal values; otherwise it gets the entry at index 14 of one of four shared lists. Both paths
' reset the category flags and end with Dispo set to True, so each click changes what the next
' click does.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no input from sender or e; everything it does depends on the form flags at the moment
    ''' of the click.
    ''' </summary>
    Private Sub Button_24_Click(sender As System.Object, e As System.EventArgs) Handles Button_24.Click

        ' The button is hidden on both paths, before anything else runs. It stays hidden even when
        ' no B flag is set and no row changes.
        BT_retour.Visible = False

        ' Dispo chooses the path: False writes literal defaults, True copies from a category list.
        ' The method always ends by setting Dispo to True, so this branch runs again only if other
        ' code resets it to False.
        If Dispo = False Then
            ' The B flags are tested with ElseIf, so only the lowest-numbered true flag has its
            ' row filled. For example, with B3 and B7 both True, only row 3 changes. If no B flag
            ' is True, no text box is touched, but the buttons are still cleared and the flags
            ' reset below.
            If B1 = True Then

                ' These defaults are written as text. The ep value is "0" and the lambda uses a
                ' comma as the decimal separator, so any code that later parses these boxes must
                ' accept that format.
                TB_typecomp_1.Text = "Membrane d'étanchéïté"
                TB_typemat_1.Text = "Mousse en polyéthylène"
                TB_ep_1.Text = "0"
                TB_lambda_1.Text = "0,050"
            ElseIf B2 = True Then

                ' These are the same four literals as row 1, aimed at row 2's boxes. Rows 3 to 9
                ' repeat the pattern, so a change to the defaults has to be made in all nine
                ' blocks.
                TB_typecomp_2.Text = "Membrane d'étanchéïté"
                TB_typemat_2.Text = "Mousse en polyéthylène"
                TB_ep_2.Text = "0"
                TB_lambda_2.Text = "0,050"
            ElseIf B3 = True Then

                TB_typecomp_3.Text = "Membrane d'étanchéïté"
                TB_typemat_3.Text = "Mousse en polyéthylène"
                TB_ep_3.Text = "0"
                TB_lambda_3.Text = "0,050"
            ElseIf B4 = True Then

                TB_typecomp_4.Text = "Membrane d'étanchéïté"
                TB_typemat_4.Text = "Mousse en polyéthylène"
                TB_ep_4.Text = "0"
                TB_lambda_4.Text = "0,050"
            ElseIf B5 = True Then


                ' Row 5 follows the same pattern; only the target boxes differ from the other
                ' rows.
                TB_typecomp_5.Text = "Membrane d'étanchéïté"
                TB_typemat_5.Text = "Mousse en polyéthylène"
                TB_ep_5.Text = "0"
                TB_lambda_5.Text = "0,050"
            ElseIf B6 = True Then


                TB_typecomp_6.Text = "Membrane d'étanchéïté"
                TB_typemat_6.Text = "Mousse en polyéthylène"
                TB_ep_6.Text = "0"
                TB_lambda_6.Text = "0,050"
            ElseIf B7 = True Then


                TB_typecomp_7.Text = "Membrane d'étanchéïté"
                TB_typemat_7.Text = "Mousse en polyéthylène"
                TB_ep_7.Text = "0"
                TB_lambda_7.Text = "0,050"
            ElseIf B8 = True Then

                TB_typecomp_8.Text = "Membrane d'étanchéïté"
                TB_typemat_8.Text = "Mousse en polyéthylène"
                TB_ep_8.Text = "0"
                TB_lambda_8.Text = "0,050"
            ElseIf B9 = True Then

                TB_typecomp_9.Text = "Membrane d'étanchéïté"
                TB_typemat_9.Text = "Mousse en polyéthylène"
                TB_ep_9.Text = "0"
                TB_lambda_9.Text = "0,050"
            End If
            ' On this path the buttons are cleared after the row is written, while the list path
            ' clears them before writing.
            effacerButtons_10()

            ' All four category flags are cleared here even though this path never read them. A
            ' choice made before a literal fill is therefore not carried into the next click.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False

        Else


            ' Called before any row is written here, the opposite order from the literal path.
            effacerButtons_10()

            ' The four category checks are separate If blocks, not ElseIf. If several flags are
            ' True, each writes the same row in turn and the last one decides what remains. With
            ' ParementSelec and IsoSelec both True, the row ends up holding the Liste_Iso_Interm
            ' values. If no flag is True, only the button clearing and the flag reset take effect.
            If ParementSelec = True Then
                ' Row selection follows the same rule as the literal path: the lowest-numbered
                ' true B flag wins.
                If B1 = True Then

                    ' Reads the entry at index 14 of Liste_Parement_Interm, so that list must
                    ' already hold an entry there when this runs. TypeMat, Nom, Epbase and lambda
                    ' go into the typecomp, typemat, ep and lambda boxes in that fixed order.
                    TB_typecomp_1.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm.Item(14).Nom
                    ' Epbase and lambda are assigned straight to Text, so their text form decides
                    ' what the ep and lambda boxes show, unlike the fixed strings of the literal
                    ' path.
                    TB_ep_1.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_1.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B2 = True Then

                    ' Rows 2 to 9 repeat the same four assignments from the same list entry; only
                    ' the target boxes change. Adding or renaming a field means editing all nine
                    ' blocks of each of the four categories.
                    TB_typecomp_2.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_2.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_2.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B3 = True Then

                    TB_typecomp_3.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_3.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_3.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B4 = True Then

                    TB_typecomp_4.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_4.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_4.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B5 = True Then


                    TB_typecomp_5.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_5.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_5.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B6 = True Then


                    TB_typecomp_6.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_6.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_6.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B7 = True Then


                    TB_typecomp_7.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_7.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_7.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B8 = True Then

                    TB_typecomp_8.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_8.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_8.Text = Liste_Parement_Interm.Item(14).lambda
                ElseIf B9 = True Then

                    TB_typecomp_9.Text = Liste_Parement_Interm.Item(14).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm.Item(14).Nom
                    TB_ep_9.Text = Liste_Parement_Interm.Item(14).Epbase
                    TB_lambda_9.Text = Liste_Parement_Interm.Item(14).lambda
                End If

            End If

            ' Runs even when ParementSelec already wrote the row, and overwrites it with the entry
            ' at index 14 of Liste_Dalle_Interm. That list must also hold an entry at that index.
            If DalleSelec = True Then
                If B1 = True Then

                    ' The field-to-box mapping is identical to the Parement block, so the boxes
                    ' cannot show which list supplied them.
                    TB_typecomp_1.Text = Liste_Dalle_Interm.Item(14).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm.Item(14).Nom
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
                ElseIf B9 = True Then

                    TB_typecomp_9.Text = Liste_Dalle_Interm.Item(14).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm.Item(14).Nom
                    TB_ep_9.Text = Liste_Dalle_Interm.Item(14).Epbase
                    TB_lambda_9.Text = Liste_Dalle_Interm.Item(14).lambda
                End If

            End If

            ' Same pattern for Liste_Iso_Interm. It replaces any Parement or Dalle values written
            ' just above for the same row.
            If IsoSelec = True Then
                If B1 = True Then

                    ' The entry at index 14 of Liste_Iso_Interm must exist whenever IsoSelec is
                    ' True at the time of the click.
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
                    TB_lambda_8.Text = Liste_Iso_Interm.Item(14).lambda
                ElseIf B9 = True Then

                    TB_typecomp_9.Text = Liste_Iso_Interm.Item(14).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm.Item(14).Nom
                    TB_ep_9.Text = Liste_Iso_Interm.Item(14).Epbase
                    TB_lambda_9.Text = Liste_Iso_Interm.Item(14).lambda
                End If

            End If

            ' Checked last, so whenever RevetSelec is True its values are the ones left in the
            ' row, whatever other category flags were set.
            If RevetSelec = True Then
                If B1 = True Then

                    ' Liste_Revet_Interm must hold an entry at index 14 whenever RevetSelec is
                    ' True.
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


                    ' Row 6 follows the same pattern as the other rows; only the target boxes
                    ' differ.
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
                    TB_lambda_8.Text = Liste_Revet_Interm.Item(14).lambda
                ElseIf B9 = True Then

                    TB_typecomp_9.Text = Liste_Revet_Interm.Item(14).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm.Item(14).Nom
                    TB_ep_9.Text = Liste_Revet_Interm.Item(14).Epbase
                    TB_lambda_9.Text = Liste_Revet_Interm.Item(14).lambda
                End If

            End If
            ' The flags are cleared only after all four checks, so every flag that was set has
            ' written before the reset. The next list copy then needs a category to be chosen
            ' again.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False

        End If
        ' Set on both paths, including when no row was written. After any click, the next one
        ' takes the list-copy path unless other code sets Dispo back to False first.
        Dispo = True
    End Sub

End Class
