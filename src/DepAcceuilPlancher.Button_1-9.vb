' Drives the nine position buttons of the floor composition screen. Each click shows BT_retour and
' calls effschéma. It also records the chosen position, 1 to 9, in the flags B1 to B9. The handler
' then takes one of two paths. If the position matches the count selected in CB_nombre_comp, or
' the click came from Button_9, it calls affListeSol, leaves SolSelec as the only type flag set
' and sets Dispo to True. Otherwise it shows and relabels Button_19 to Button_23 as the five
' component types and sets Dispo to False. Button_1 always takes this second path.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Position 1 is never compared with CB_nombre_comp, so it offers the five type buttons even
    ''' for a single-component count.
    ''' </summary>
    Private Sub Button_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_1.Click
        BT_retour.Visible = True
        effschéma()
        ' effacerButtons_10 runs before the five buttons are set up, so the Visible and Text
        ' values below are the last ones applied on this click.
        effacerButtons_10()
        Button_19.Visible = True
        Button_19.Text = "Chape"
        Button_20.Visible = True
        Button_20.Text = "Dalle "
        Button_21.Visible = True
        Button_21.Text = "Isolation du sol"
        Button_22.Visible = True
        Button_22.Text = "Revêtement de sol"
        Button_23.Visible = True
        Button_23.Text = "Membrane d'étanchéité"
        ' After any of these handlers exactly one of B1 to B9 is True, which tells later code the
        ' last position clicked; here it is position 1.
        B1 = True
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' False marks the type-button path. ChapeSelec, DalleSelec, IsoSelec, RevetSelec and
        ' SolSelec keep the values left by the previous click.
        Dispo = False
    End Sub
    ''' <summary>
    ''' Positions 2 to 8 share this shape and differ only in which B flag is set and which count
    ''' text is matched.
    ''' </summary>
    Private Sub Button_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_2.Click
        BT_retour.Visible = True
        effschéma()
        B1 = False
        B2 = True
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' The test is exact string equality. With "_ 2 composants _" selected, this click opens
        ' the list. With "_ 3 composants _" or an empty box, it falls to Else and shows the type
        ' buttons.
        If CB_nombre_comp.Text = "_ 2 composants _" Then
            affListeSol()
            ' All five type flags are assigned here, so SolSelec is the only one left True,
            ' whatever an earlier click selected.
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            ' Paired with SolSelec, True records that the list path was taken on this click.
            Dispo = True
        Else
            ' Uses the same five labels and Dispo False as Button_1. This branch runs when this
            ' position is not the one matching the chosen count.
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If
    End Sub
    Private Sub Button_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_3.Click
        BT_retour.Visible = True
        effschéma()
        B1 = False
        B2 = False
        B3 = True
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' Example: with "_ 3 composants _", Button_2 offers the type buttons and Button_3 opens
        ' the list, so the position equal to the count is the one sent to affListeSol.
        If CB_nombre_comp.Text = "_ 3 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If
    End Sub
    Private Sub Button_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_4.Click
        BT_retour.Visible = True
        effschéma()
        B1 = False
        B2 = False
        B3 = False
        B4 = True
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' Matches only "_ 4 composants _"; any other count text sends position 4 to the type
        ' buttons.
        If CB_nombre_comp.Text = "_ 4 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If
    End Sub
    Private Sub Button_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_5.Click
        ' Here effschéma runs before BT_retour is shown, the reverse of the other handlers. Both
        ' still happen before any flag changes.
        effschéma()
        BT_retour.Visible = True
        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = True
        B6 = False
        B7 = False
        B8 = False
        B9 = False
        ' Matches only "_ 5 composants _"; any other count sends position 5 to the type buttons.
        If CB_nombre_comp.Text = "_ 5 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If

    End Sub
    Private Sub Button_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_6.Click
        BT_retour.Visible = True

        effschéma()

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = True
        B7 = False
        B8 = False
        B9 = False
        ' Matches only "_ 6 composants _"; position 6 reaches the list only for that count.
        If CB_nombre_comp.Text = "_ 6 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If
    End Sub
    Private Sub Button_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_7.Click
        BT_retour.Visible = True
        effschéma()
        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = True
        B8 = False
        B9 = False
        ' Matches only "_ 7 composants _"; with a smaller or larger count, position 7 shows the
        ' type buttons.
        If CB_nombre_comp.Text = "_ 7 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If
    End Sub
    Private Sub Button_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_8.Click
        BT_retour.Visible = True

        effschéma()

        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = True
        B9 = False
        ' Matches only "_ 8 composants _", the highest count any of these handlers tests.
        If CB_nombre_comp.Text = "_ 8 composants _" Then
            affListeSol()
            ChapeSelec = False
            DalleSelec = False
            IsoSelec = False
            RevetSelec = False
            SolSelec = True
            Dispo = True
        Else
            effacerButtons_10()
            Button_19.Visible = True
            Button_19.Text = "Chape"
            Button_20.Visible = True
            Button_20.Text = "Dalle "
            Button_21.Visible = True
            Button_21.Text = "Isolation du sol"
            Button_22.Visible = True
            Button_22.Text = "Revêtement de sol"
            Button_23.Visible = True
            Button_23.Text = "Membrane d'étanchéité"
            Dispo = False
        End If

    End Sub
    ''' <summary>
    ''' Position 9 has no count check, so it always takes the list path, whatever CB_nombre_comp
    ''' holds.
    ''' </summary>
    Private Sub Button_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_9.Click
        BT_retour.Visible = True
        effschéma()
        ' affListeSol is called before the type flags are set, the same order as in the matching
        ' branch of Button_2 to Button_8.
        affListeSol()
        ChapeSelec = False
        DalleSelec = False
        IsoSelec = False
        RevetSelec = False
        SolSelec = True
        B1 = False
        B2 = False
        B3 = False
        B4 = False
        B5 = False
        B6 = False
        B7 = False
        B8 = False
        B9 = True
        ' Dispo ends True on every Button_9 click, together with SolSelec and B9.
        Dispo = True
    End Sub

End Class
