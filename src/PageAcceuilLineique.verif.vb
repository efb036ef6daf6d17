Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    '<--- Vérification des saisies (appelées par Button1_Click et les Validated) --->

    ' Les trois saisies doivent être des nombres ; chaque case fausse passe en rouge.
    Function verifnum(ByVal ePB As String, ByVal emur As String, ByVal Ris As String) As Boolean
        If Not IsNumeric(ePB) Then
            TB_ePB.BackColor = Color.LightCoral
            LB_ePB.BackColor = Color.LightCoral
            LB_ePB_unit.BackColor = Color.LightCoral
        End If
        If Not IsNumeric(emur) Then
            TB_emur.BackColor = Color.LightCoral
            LB_emur.BackColor = Color.LightCoral
            LB_emur_unit.BackColor = Color.LightCoral
        End If
        If Not IsNumeric(Ris) Then
            TB_Ris.BackColor = Color.LightCoral
            LB_Ris.BackColor = Color.LightCoral
            LB_ris_unit.BackColor = Color.LightCoral
        End If
        Return IsNumeric(ePB) And IsNumeric(emur) And IsNumeric(Ris)
    End Function

    ' d ne compte que lorsque sa case est affichée (isolation extérieure, plancher bas ou haut).
    Function appd() As Boolean
        Return TB_d.Visible
    End Function

    ' d : un nombre positif.
    Function verifd(ByVal d As String) As Boolean
        If Not IsNumeric(d) Then
            LB_d_OK2.Visible = True
        ElseIf CDbl(d) <= 0 Then
            LB_d_OK1.Visible = True
        Else
            Return True
        End If
        TB_d.BackColor = Color.LightCoral
        LB_d.BackColor = Color.LightCoral
        LB_d_unit.BackColor = Color.LightCoral
        Return False
    End Function

    ' Epaisseur du plancher : de 15 à 30 cm (abaques).
    Function verifepPB(ByVal x As String) As Boolean
        If Not IsNumeric(x) Then
            LB_epPB_OK3.Visible = True
        ElseIf CDbl(x) < 15 Then
            LB_epPB_OK1.Visible = True
        ElseIf CDbl(x) > 30 Then
            LB_epPB_OK2.Visible = True
        Else
            Return True
        End If
        TB_ePB.BackColor = Color.LightCoral
        LB_ePB.BackColor = Color.LightCoral
        LB_ePB_unit.BackColor = Color.LightCoral
        Return False
    End Function

    ' Epaisseur du mur : de 20 à 30 cm, de 20 à 40 cm pour un mur en béton de granulats sur plancher bas.
    Function verifepmur(ByVal x As String) As Boolean
        Dim max As Double = 30
        If CB_choix.Text = "plancher bas / mur" And CB_mur.Text = "béton de granulats" Then max = 40
        If Not IsNumeric(x) Then
            LB_epmur_OK3.Visible = True
        ElseIf CDbl(x) < 20 Then
            LB_epmur_OK1.Visible = True
        ElseIf CDbl(x) > max Then
            LB_epmur_OK2.Visible = True
        Else
            Return True
        End If
        TB_emur.BackColor = Color.LightCoral
        LB_emur.BackColor = Color.LightCoral
        LB_emur_unit.BackColor = Color.LightCoral
        Return False
    End Function

    ' Résistance de l'isolant : de 1 à 3, de 1 à 5 pour un plancher haut isolé par dessus sous un mur
    ' non isolé ; sans isolation ni au mur ni au plancher, Ris ne sert pas.
    Function verifRis(ByVal x As String) As Boolean
        Dim max As Double = 3
        If CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then Return True
        If CB_choix.Text = "plancher haut / mur" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then max = 5
        If Not IsNumeric(x) Then
            LB_ris_OK3.Visible = True
        ElseIf CDbl(x) < 1 Then
            LB_Ris_OK1.Visible = True
        ElseIf CDbl(x) > max Then
            LB_Ris_OK2.Visible = True
        Else
            Return True
        End If
        TB_Ris.BackColor = Color.LightCoral
        LB_Ris.BackColor = Color.LightCoral
        LB_ris_unit.BackColor = Color.LightCoral
        Return False
    End Function

    '<--- Saisies validées : point en virgule, avertissements effacés, puis vérification --->
    Private Sub TB_ePB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ePB.Validated
        TB_ePB.Text = Replace(TB_ePB.Text, ".", ",")
        LB_epPB_OK1.Visible = False
        LB_epPB_OK2.Visible = False
        LB_epPB_OK3.Visible = False
        TB_ePB.BackColor = Color.White
        LB_ePB.BackColor = Color.White
        LB_ePB_unit.BackColor = Color.White
        verifepPB(TB_ePB.Text)
    End Sub

    Private Sub TB_emur_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_emur.Validated
        TB_emur.Text = Replace(TB_emur.Text, ".", ",")
        LB_epmur_OK1.Visible = False
        LB_epmur_OK2.Visible = False
        LB_epmur_OK3.Visible = False
        TB_emur.BackColor = Color.White
        LB_emur.BackColor = Color.White
        LB_emur_unit.BackColor = Color.White
        verifepmur(TB_emur.Text)
    End Sub

    Private Sub TB_Ris_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Ris.Validated
        TB_Ris.Text = Replace(TB_Ris.Text, ".", ",")
        LB_Ris_OK1.Visible = False
        LB_Ris_OK2.Visible = False
        LB_ris_OK3.Visible = False
        TB_Ris.BackColor = Color.White
        LB_Ris.BackColor = Color.White
        LB_ris_unit.BackColor = Color.White
        verifRis(TB_Ris.Text)
    End Sub

    Private Sub TB_d_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_d.Validated
        TB_d.Text = Replace(TB_d.Text, ".", ",")
        LB_d_OK1.Visible = False
        LB_d_OK2.Visible = False
        TB_d.BackColor = Color.White
        LB_d.BackColor = Color.White
        LB_d_unit.BackColor = Color.White
        verifd(TB_d.Text)
    End Sub
End Class
