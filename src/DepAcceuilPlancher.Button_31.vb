' Handles a click on Button_31 by copying the fields of entry 21 from one of five material lists
' into one row of text boxes on the form. Form-level flags pick the path: ChapeSelec, DalleSelec,
' IsoSelec, RevetSelec and SolSelec choose the list, checked in that order with the first True
' winning, and B1 to B9 choose the row, again with the first True winning. Each row has text boxes
' for TypeMat, Nom, Epbase and lambda, though the Sol path skips the Epbase box. After any path,
' Dispo is set and all five list flags are cleared, so one click uses up the selection.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the same copy for every list: entry 21 of the selected list goes to the first row whose
    ''' B flag is True, and at most one row is written per click. The flags are read from the form
    ''' rather than passed in, so other code must set them before this click fires. If every list
    ''' flag is False, the method writes no text box but still runs the reset at the end.
    ''' </summary>
    Private Sub Button_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_31.Click
        ' Called before any text box is written, so whatever effacerButtons_10 changes is done
        ' before the values below are copied in.
        effacerButtons_10()
        ' BT_retour is hidden on every click, whichever branch runs and even if none writes
        ' anything; nothing in this method shows it again.
        Me.BT_retour.Visible = False

        ' The list flags are tested as an Else-If chain, so if more than one is True only the
        ' first in the order Chape, Dalle, Iso, Revet, Sol is used. For example, with ChapeSelec
        ' and IsoSelec both True the copy comes from Liste_Chape_Interm and Liste_Iso_Interm is
        ' never read.
        If ChapeSelec = True Then

            ' Row choice is also first-True-wins: with B2 and B5 both True, only the _2 boxes are
            ' filled and B5 is never read. If B1 to B8 are all False, this branch writes nothing.
            If B1 = True Then
                ' Index 21 is fixed, so Liste_Chape_Interm must hold an entry at that index
                ' whenever this path runs, or the lookup throws before the reset at the end of the
                ' method.
                TB_typecomp_1.Text = Liste_Chape_Interm(21).TypeMat
                TB_typemat_1.Text = Liste_Chape_Interm(21).Nom
                ' Epbase and lambda go straight into Text with no formatting step here, so the box
                ' shows whatever text the value converts to; in this path a row's four boxes are
                ' written together from the same entry.
                TB_ep_1.Text = Liste_Chape_Interm(21).Epbase
                TB_lambda_1.Text = Liste_Chape_Interm(21).lambda

            Else

                If B2 = True Then
                    TB_typecomp_2.Text = Liste_Chape_Interm(21).TypeMat
                    TB_typemat_2.Text = Liste_Chape_Interm(21).Nom
                    TB_ep_2.Text = Liste_Chape_Interm(21).Epbase
                    TB_lambda_2.Text = Liste_Chape_Interm(21).lambda

                Else

                    ' Each nested Else moves one row further only when every earlier B flag was
                    ' False; B3 is reached here only if B1 and B2 are both False.
                    If B3 = True Then
                        TB_typecomp_3.Text = Liste_Chape_Interm(21).TypeMat
                        TB_typemat_3.Text = Liste_Chape_Interm(21).Nom
                        TB_ep_3.Text = Liste_Chape_Interm(21).Epbase
                        TB_lambda_3.Text = Liste_Chape_Interm(21).lambda

                    Else

                        If B4 = True Then
                            TB_typecomp_4.Text = Liste_Chape_Interm(21).TypeMat
                            TB_typemat_4.Text = Liste_Chape_Interm(21).Nom
                            TB_ep_4.Text = Liste_Chape_Interm(21).Epbase
                            TB_lambda_4.Text = Liste_Chape_Interm(21).lambda

                        Else

                            If B5 = True Then
                                TB_typecomp_5.Text = Liste_Chape_Interm(21).TypeMat
                                TB_typemat_5.Text = Liste_Chape_Interm(21).Nom
                                TB_ep_5.Text = Liste_Chape_Interm(21).Epbase
                                TB_lambda_5.Text = Liste_Chape_Interm(21).lambda

                            Else

                                If B6 = True Then
                                    TB_typecomp_6.Text = Liste_Chape_Interm(21).TypeMat
                                    TB_typemat_6.Text = Liste_Chape_Interm(21).Nom
                                    TB_ep_6.Text = Liste_Chape_Interm(21).Epbase
                                    TB_lambda_6.Text = Liste_Chape_Interm(21).lambda

                                Else

                                    If B7 = True Then
                                        TB_typecomp_7.Text = Liste_Chape_Interm(21).TypeMat
                                        TB_typemat_7.Text = Liste_Chape_Interm(21).Nom
                                        TB_ep_7.Text = Liste_Chape_Interm(21).Epbase
                                        TB_lambda_7.Text = Liste_Chape_Interm(21).lambda

                                    Else

                                        ' B8 is the last row for this list; there is no TB_*_9
                                        ' write in the Chape path, so B9 has no effect here.
                                        If B8 = True Then
                                            TB_typecomp_8.Text = Liste_Chape_Interm(21).TypeMat
                                            TB_typemat_8.Text = Liste_Chape_Interm(21).Nom
                                            TB_ep_8.Text = Liste_Chape_Interm(21).Epbase
                                            TB_lambda_8.Text = Liste_Chape_Interm(21).lambda

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        Else

            ' Reached only when ChapeSelec is False; same row logic as above, but reading
            ' Liste_Dalle_Interm(21), which must exist at that index.
            If DalleSelec = True Then

                If B1 = True Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(21).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(21).Nom
                    ' Unlike the Sol path, Dalle entries do fill the TB_ep box, so moving a row
                    ' from a Sol entry to a Dalle entry overwrites its TB_ep box as well.
                    TB_ep_1.Text = Liste_Dalle_Interm(21).Epbase
                    TB_lambda_1.Text = Liste_Dalle_Interm(21).lambda

                Else

                    If B2 = True Then
                        TB_typecomp_2.Text = Liste_Dalle_Interm(21).TypeMat
                        TB_typemat_2.Text = Liste_Dalle_Interm(21).Nom
                        TB_ep_2.Text = Liste_Dalle_Interm(21).Epbase
                        TB_lambda_2.Text = Liste_Dalle_Interm(21).lambda

                    Else

                        If B3 = True Then
                            TB_typecomp_3.Text = Liste_Dalle_Interm(21).TypeMat
                            TB_typemat_3.Text = Liste_Dalle_Interm(21).Nom
                            TB_ep_3.Text = Liste_Dalle_Interm(21).Epbase
                            TB_lambda_3.Text = Liste_Dalle_Interm(21).lambda

                        Else

                            If B4 = True Then
                                TB_typecomp_4.Text = Liste_Dalle_Interm(21).TypeMat
                                TB_typemat_4.Text = Liste_Dalle_Interm(21).Nom
                                TB_ep_4.Text = Liste_Dalle_Interm(21).Epbase
                                TB_lambda_4.Text = Liste_Dalle_Interm(21).lambda

                            Else

                                If B5 = True Then
                                    TB_typecomp_5.Text = Liste_Dalle_Interm(21).TypeMat
                                    TB_typemat_5.Text = Liste_Dalle_Interm(21).Nom
                                    TB_ep_5.Text = Liste_Dalle_Interm(21).Epbase
                                    TB_lambda_5.Text = Liste_Dalle_Interm(21).lambda

                                Else

                                    If B6 = True Then
                                        TB_typecomp_6.Text = Liste_Dalle_Interm(21).TypeMat
                                        TB_typemat_6.Text = Liste_Dalle_Interm(21).Nom
                                        TB_ep_6.Text = Liste_Dalle_Interm(21).Epbase
                                        TB_lambda_6.Text = Liste_Dalle_Interm(21).lambda

                                    Else

                                        If B7 = True Then
                                            TB_typecomp_7.Text = Liste_Dalle_Interm(21).TypeMat
                                            TB_typemat_7.Text = Liste_Dalle_Interm(21).Nom
                                            TB_ep_7.Text = Liste_Dalle_Interm(21).Epbase
                                            TB_lambda_7.Text = Liste_Dalle_Interm(21).lambda

                                        Else

                                            ' As in every path other than Sol, rows stop at 8, so
                                            ' a True B9 is ignored unless SolSelec is the chosen
                                            ' list.
                                            If B8 = True Then
                                                TB_typecomp_8.Text = Liste_Dalle_Interm(21).TypeMat
                                                TB_typemat_8.Text = Liste_Dalle_Interm(21).Nom
                                                TB_ep_8.Text = Liste_Dalle_Interm(21).Epbase
                                                TB_lambda_8.Text = Liste_Dalle_Interm(21).lambda

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            Else

                ' Reached only when both ChapeSelec and DalleSelec are False; copies
                ' Liste_Iso_Interm(21) into the first flagged row from 1 to 8.
                If IsoSelec = True Then

                    If B1 = True Then
                        ' If index 21 is out of range for Liste_Iso_Interm, this line throws; with
                        ' no error handling here, the reset at the end is skipped, so Dispo is not
                        ' set, the list flags stay set and BT_retour remains hidden.
                        TB_typecomp_1.Text = Liste_Iso_Interm(21).TypeMat
                        TB_typemat_1.Text = Liste_Iso_Interm(21).Nom
                        TB_ep_1.Text = Liste_Iso_Interm(21).Epbase
                        TB_lambda_1.Text = Liste_Iso_Interm(21).lambda

                    Else

                        If B2 = True Then
                            TB_typecomp_2.Text = Liste_Iso_Interm(21).TypeMat
                            TB_typemat_2.Text = Liste_Iso_Interm(21).Nom
                            TB_ep_2.Text = Liste_Iso_Interm(21).Epbase
                            TB_lambda_2.Text = Liste_Iso_Interm(21).lambda

                        Else

                            If B3 = True Then
                                TB_typecomp_3.Text = Liste_Iso_Interm(21).TypeMat
                                TB_typemat_3.Text = Liste_Iso_Interm(21).Nom
                                TB_ep_3.Text = Liste_Iso_Interm(21).Epbase
                                TB_lambda_3.Text = Liste_Iso_Interm(21).lambda

                            Else

                                If B4 = True Then
                                    TB_typecomp_4.Text = Liste_Iso_Interm(21).TypeMat
                                    TB_typemat_4.Text = Liste_Iso_Interm(21).Nom
                                    TB_ep_4.Text = Liste_Iso_Interm(21).Epbase
                                    TB_lambda_4.Text = Liste_Iso_Interm(21).lambda

                                Else

                                    If B5 = True Then
                                        TB_typecomp_5.Text = Liste_Iso_Interm(21).TypeMat
                                        TB_typemat_5.Text = Liste_Iso_Interm(21).Nom
                                        TB_ep_5.Text = Liste_Iso_Interm(21).Epbase
                                        TB_lambda_5.Text = Liste_Iso_Interm(21).lambda

                                    Else

                                        If B6 = True Then
                                            TB_typecomp_6.Text = Liste_Iso_Interm(21).TypeMat
                                            TB_typemat_6.Text = Liste_Iso_Interm(21).Nom
                                            TB_ep_6.Text = Liste_Iso_Interm(21).Epbase
                                            TB_lambda_6.Text = Liste_Iso_Interm(21).lambda

                                        Else

                                            If B7 = True Then
                                                TB_typecomp_7.Text = Liste_Iso_Interm(21).TypeMat
                                                TB_typemat_7.Text = Liste_Iso_Interm(21).Nom
                                                TB_ep_7.Text = Liste_Iso_Interm(21).Epbase
                                                TB_lambda_7.Text = Liste_Iso_Interm(21).lambda

                                            Else

                                                If B8 = True Then
                                                    TB_typecomp_8.Text = Liste_Iso_Interm(21).TypeMat
                                                    TB_typemat_8.Text = Liste_Iso_Interm(21).Nom
                                                    TB_ep_8.Text = Liste_Iso_Interm(21).Epbase
                                                    TB_lambda_8.Text = Liste_Iso_Interm(21).lambda

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                Else

                    ' Reached only when ChapeSelec, DalleSelec and IsoSelec are all False; uses
                    ' Liste_Revet_Interm(21) the same way.
                    If RevetSelec = True Then

                        If B1 = True Then
                            ' Each Revet row uses the same four source fields as the Chape, Dalle
                            ' and Iso paths, so the only thing that differs between these paths is
                            ' which list entry 21 is read from.
                            TB_typecomp_1.Text = Liste_Revet_Interm(21).TypeMat
                            TB_typemat_1.Text = Liste_Revet_Interm(21).Nom
                            TB_ep_1.Text = Liste_Revet_Interm(21).Epbase
                            TB_lambda_1.Text = Liste_Revet_Interm(21).lambda

                        Else

                            If B2 = True Then
                                TB_typecomp_2.Text = Liste_Revet_Interm(21).TypeMat
                                TB_typemat_2.Text = Liste_Revet_Interm(21).Nom
                                TB_ep_2.Text = Liste_Revet_Interm(21).Epbase
                                TB_lambda_2.Text = Liste_Revet_Interm(21).lambda

                            Else

                                If B3 = True Then
                                    TB_typecomp_3.Text = Liste_Revet_Interm(21).TypeMat
                                    TB_typemat_3.Text = Liste_Revet_Interm(21).Nom
                                    TB_ep_3.Text = Liste_Revet_Interm(21).Epbase
                                    TB_lambda_3.Text = Liste_Revet_Interm(21).lambda

                                Else

                                    If B4 = True Then
                                        TB_typecomp_4.Text = Liste_Revet_Interm(21).TypeMat
                                        TB_typemat_4.Text = Liste_Revet_Interm(21).Nom
                                        TB_ep_4.Text = Liste_Revet_Interm(21).Epbase
                                        TB_lambda_4.Text = Liste_Revet_Interm(21).lambda

                                    Else

                                        If B5 = True Then
                                            TB_typecomp_5.Text = Liste_Revet_Interm(21).TypeMat
                                            TB_typemat_5.Text = Liste_Revet_Interm(21).Nom
                                            TB_ep_5.Text = Liste_Revet_Interm(21).Epbase
                                            TB_lambda_5.Text = Liste_Revet_Interm(21).lambda

                                        Else

                                            If B6 = True Then
                                                TB_typecomp_6.Text = Liste_Revet_Interm(21).TypeMat
                                                TB_typemat_6.Text = Liste_Revet_Interm(21).Nom
                                                TB_ep_6.Text = Liste_Revet_Interm(21).Epbase
                                                TB_lambda_6.Text = Liste_Revet_Interm(21).lambda

                                            Else

                                                If B7 = True Then
                                                    TB_typecomp_7.Text = Liste_Revet_Interm(21).TypeMat
                                                    TB_typemat_7.Text = Liste_Revet_Interm(21).Nom
                                                    TB_ep_7.Text = Liste_Revet_Interm(21).Epbase
                                                    TB_lambda_7.Text = Liste_Revet_Interm(21).lambda

                                                Else

                                                    If B8 = True Then
                                                        TB_typecomp_8.Text = Liste_Revet_Interm(21).TypeMat
                                                        TB_typemat_8.Text = Liste_Revet_Interm(21).Nom
                                                        TB_ep_8.Text = Liste_Revet_Interm(21).Epbase
                                                        TB_lambda_8.Text = Liste_Revet_Interm(21).lambda

                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    Else

                        ' Last list in the chain; if SolSelec is also False, no text box is
                        ' written on this click and control goes straight to the reset.
                        If SolSelec = True Then

                            ' This path starts at B2 and runs to B9, unlike the others, which run
                            ' from B1 to B8. A True B1 is not read here, so with only B1 True
                            ' nothing is written, and with B1 and B3 True the _3 row is filled.
                            If B2 = True Then
                                TB_typecomp_2.Text = Liste_Sol_Interm(21).TypeMat
                                TB_typemat_2.Text = Liste_Sol_Interm(21).Nom
                                ' Only TypeMat, Nom and lambda are copied for Sol entries; the
                                ' row's TB_ep box keeps whatever text it had before the click.
                                TB_lambda_2.Text = Liste_Sol_Interm(21).lambda

                            Else

                                If B3 = True Then
                                    TB_typecomp_3.Text = Liste_Sol_Interm(21).TypeMat
                                    TB_typemat_3.Text = Liste_Sol_Interm(21).Nom
                                    TB_lambda_3.Text = Liste_Sol_Interm(21).lambda

                                Else

                                    If B4 = True Then
                                        TB_typecomp_4.Text = Liste_Sol_Interm(21).TypeMat
                                        TB_typemat_4.Text = Liste_Sol_Interm(21).Nom
                                        TB_lambda_4.Text = Liste_Sol_Interm(21).lambda

                                    Else

                                        If B5 = True Then
                                            TB_typecomp_5.Text = Liste_Sol_Interm(21).TypeMat
                                            TB_typemat_5.Text = Liste_Sol_Interm(21).Nom
                                            TB_lambda_5.Text = Liste_Sol_Interm(21).lambda

                                        Else

                                            If B6 = True Then
                                                TB_typecomp_6.Text = Liste_Sol_Interm(21).TypeMat
                                                TB_typemat_6.Text = Liste_Sol_Interm(21).Nom
                                                TB_lambda_6.Text = Liste_Sol_Interm(21).lambda

                                            Else

                                                If B7 = True Then
                                                    TB_typecomp_7.Text = Liste_Sol_Interm(21).TypeMat
                                                    TB_typemat_7.Text = Liste_Sol_Interm(21).Nom
                                                    TB_lambda_7.Text = Liste_Sol_Interm(21).lambda

                                                Else

                                                    If B8 = True Then
                                                        TB_typecomp_8.Text = Liste_Sol_Interm(21).TypeMat
                                                        TB_typemat_8.Text = Liste_Sol_Interm(21).Nom
                                                        TB_lambda_8.Text = Liste_Sol_Interm(21).lambda

                                                    Else

                                                        ' B9 and the TB_*_9 boxes are read only in this Sol
                                                        ' path, so row 9 can only be filled from
                                                        ' Liste_Sol_Interm.
                                                        If B9 = True Then
                                                            TB_typecomp_9.Text = Liste_Sol_Interm(21).TypeMat
                                                            TB_typemat_9.Text = Liste_Sol_Interm(21).Nom
                                                            TB_lambda_9.Text = Liste_Sol_Interm(21).lambda

                                                        End If

                                                    End If


                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If

        ' Set after the copy on every click that reaches here, including clicks where no row was
        ' written.
        Dispo = True
        ' Clearing all five list flags means a second click without a new selection falls through
        ' every branch and writes nothing. The B flags are not cleared here, so the row choice
        ' carries over to the next selection.
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        ' Nothing reads these five flags between the assignments, so their order does not matter;
        ' only the fact that all are False afterwards does.
        SolSelec = False

    End Sub

End Class
