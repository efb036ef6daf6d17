' Handles a two-step click on Button_19. The first click shows the parement choices and makes
' parement the active category. A later click copies one material record into one of nine rows of
' text boxes. Shared form state links the steps: Dispo says which step runs, ParementSelec,
' DalleSelec, IsoSelec and RevetSelec pick which Liste_..._Interm collection is read, and B1
' through B9 pick the target row. Every read uses index 9, so each of the four collections must
' hold at least ten entries before a commit that reads it.
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The handler picks neither its own list nor its own row. The category comes from whichever
    ''' selection flag an earlier click or other code set, and the row comes from the B flags. The
    ''' method reads that shared state, writes four fields (TypeMat, Nom, Epbase and lambda) into
    ''' the row's text boxes, and then resets the category flags.
    ''' </summary>
    Private Sub Button_19_Click(sender As Object, e As EventArgs) Handles Button_19.Click
        ' Dispo False means this click only prepares a selection; the Else branch is the click
        ' that commits one. Dispo is set True at the end of both branches, so the opening click
        ' leaves the form ready for a commit on the next click.
        If Not Dispo Then
            affListeParement()
            BT_retour.Visible = True
            ' Parement becomes the only active category. Clearing the other three flags stops the
            ' commit branch from also writing a dalle, iso or revet record into the same row.
            ParementSelec = True
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
        Else
            ' When leaving selection mode, effacerButtons_10 is called and the return button is
            ' hidden before any text box is filled, whatever the active category is.
            effacerButtons_10()
            BT_retour.Visible = False
            ' In this ElseIf chain only the first True flag among B1 to B9 is written. For
            ' example, with B3 and B5 both True, only row 3 changes. If no B flag is True, no text
            ' box changes, but the category flags are still cleared below.
            If ParementSelec Then
                If B1 Then
                    ' Each field comes from the record at index 9. CStr formats numeric values
                    ' with the current culture, so a lambda of 0.04 shows as 0,04 under a French
                    ' culture.
                    TB_typecomp_1.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_1.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_1.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_2.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_2.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_3.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_3.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_4.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_4.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_5.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_5.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_6.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_6.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_7.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_7.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_8.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_8.Text = CStr(Liste_Parement_Interm(9).lambda)
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Parement_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Parement_Interm(9).Nom
                    TB_ep_9.Text = CStr(Liste_Parement_Interm(9).Epbase)
                    TB_lambda_9.Text = CStr(Liste_Parement_Interm(9).lambda)
                End If
            End If
            ' The four category checks are separate If blocks, not an ElseIf chain. If several
            ' flags were True, each later block would overwrite the same row. The opening branch
            ' above sets only ParementSelec, which limits that path to one block.
            If DalleSelec Then
                ' This uses the same row selection as the parement block. B1 wins over B2 and so
                ' on, and the values are read from Liste_Dalle_Interm(9).
                If B1 Then
                    TB_typecomp_1.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_1.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_1.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_2.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_2.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_3.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_3.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_4.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_4.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_5.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_5.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_6.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_6.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_7.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_7.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_8.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_8.Text = CStr(Liste_Dalle_Interm(9).lambda)
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Dalle_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Dalle_Interm(9).Nom
                    TB_ep_9.Text = CStr(Liste_Dalle_Interm(9).Epbase)
                    TB_lambda_9.Text = CStr(Liste_Dalle_Interm(9).lambda)
                End If
            End If
            ' The iso block follows the same pattern: the record at index 9 goes to the first row
            ' whose B flag is True.
            If IsoSelec Then
                If B1 Then
                    TB_typecomp_1.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_1.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_1.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_2.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_2.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_3.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_3.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_4.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_4.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_5.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_5.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_6.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_6.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_7.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_7.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_8.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_8.Text = CStr(Liste_Iso_Interm(9).lambda)
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Iso_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Iso_Interm(9).Nom
                    TB_ep_9.Text = CStr(Liste_Iso_Interm(9).Epbase)
                    TB_lambda_9.Text = CStr(Liste_Iso_Interm(9).lambda)
                End If
            End If
            ' Revet is checked last, so if its flag were True along with another category's, its
            ' values would be the ones left in the row.
            If RevetSelec Then
                If B1 Then
                    TB_typecomp_1.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_1.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_1.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_1.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B2 Then
                    TB_typecomp_2.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_2.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_2.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_2.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B3 Then
                    TB_typecomp_3.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_3.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_3.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_3.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B4 Then
                    TB_typecomp_4.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_4.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_4.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_4.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B5 Then
                    TB_typecomp_5.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_5.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_5.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_5.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B6 Then
                    TB_typecomp_6.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_6.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_6.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_6.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B7 Then
                    TB_typecomp_7.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_7.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_7.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_7.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B8 Then
                    TB_typecomp_8.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_8.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_8.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_8.Text = CStr(Liste_Revet_Interm(9).lambda)
                ElseIf B9 Then
                    TB_typecomp_9.Text = Liste_Revet_Interm(9).TypeMat
                    TB_typemat_9.Text = Liste_Revet_Interm(9).Nom
                    TB_ep_9.Text = CStr(Liste_Revet_Interm(9).Epbase)
                    TB_lambda_9.Text = CStr(Liste_Revet_Interm(9).lambda)
                End If
            End If
            ' All four flags are cleared after the commit. A further click with Dispo still True
            ' then writes nothing until some code sets a category flag again. effacerButtons_10
            ' still runs and the return button is still hidden.
            ParementSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
        End If
        ' This is set in both branches. After the opening click it arms the commit branch. After a
        ' commit it stays True, so the opening branch runs again only if other code sets Dispo
        ' back to False.
        Dispo = True
    End Sub
End Class
