Imports PrireNo.Module1


Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the psi calculation. It picks one chart case from the junction choice
    ''' (CB_choix), floor type (CB_PB), wall type (CB_mur), wall insulation (CB_isomur) and floor
    ''' insulation (CB_isoPB), then writes the result to TB_psi. psi starts from 0 on each click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        ' The case blocks below only ever assign psi and never read it. Without this reset, a
        ' click whose selections match no case would carry the previous click's psi into the
        ' distance factor and into TB_psi.
        psi = 0
        ' The intermediate-floor junction is the one choice that does not require CB_isoPB. The
        ' intermediate block below never tests that box, so any floor insulation entry, even an
        ' empty one, is accepted there.
        If CB_choix.Text = "plancher intermédiaire / mur" Then
            ' This warning does not end the handler. Execution goes on into the numeric checks. An
            ' empty selection then matches none of the cases, and psi stays 0.
            If CB_mur.Text = "" Or CB_PB.Text = "" Or CB_isomur.Text = "" Then
                ' MsgBox is modal, so the numeric checks below start only after the user has
                ' dismissed this message. They then run on whatever the boxes hold.
                MsgBox("Vous devez remplir toutes les cases pour réaliser le calcul de psi")
            End If
        Else
            ' VB Or evaluates every operand, but each operand here is only a Text comparison, so
            ' nothing is skipped or run twice.
            If CB_mur.Text = "" Or CB_PB.Text = "" Or CB_isomur.Text = "" Or CB_isoPB.Text = "" Then
                ' All four boxes are required here because every case on the lower-floor and
                ' upper-floor paths, with or without d, tests CB_isoPB. If one is empty, none of
                ' those cases matches and psi keeps the 0 set above.
                MsgBox("Vous devez remplir toutes les cases pour réaliser le calcul de psi")
            End If
        End If

        ' The checks are nested in a fixed order. Numbers come first, then appd decides whether
        ' the distance d takes part at all, and only then is d itself validated. When appd is
        ' False, TB_d is never read, so its content does not matter on that path.
        If verifnum(TB_ePB.Text, TB_emur.Text, TB_Ris.Text) = True Then
            ' The True side is the path with the distance factor. The Else side further down
            ' computes without d and covers more insulation combinations.
            If appd() = True Then
                ' A d rejected by verifd computes nothing. The result box is set to 0 and a single
                ' message is shown.
                If verifd(TB_d.Text) = True Then
                    '*****************************************************************
                    'verification des epaisseur et resistance\
                    '*****************************************************************
                    ePB = TB_ePB.Text
                    ' The boxes are stored as entered, and the range guards and chart calls below
                    ' use them as numbers. verifnum has already been given these three boxes. On
                    ' this path every case tests CB_isomur = "extérieure", so a wall marked "non
                    ' isolé" or "intérieure" matches nothing here.
                    emur = TB_emur.Text
                    ' Ris is read for every case, including those whose call never passes it. Its
                    ' value still has to satisfy verifRis further down before any psi is written
                    ' to TB_psi.
                    Ris = TB_Ris.Text
                    ' Any state of RB_plein other than checked counts as not plein. That includes
                    ' the case where no radio button is selected.
                    If RB_plein.Checked Then
                        ' plein is reassigned on every click that reaches this point, so the chart
                        ' row picked below always reflects the radio button at the moment of the
                        ' click.
                        plein = True
                    Else
                        plein = False
                    End If
                    '*******************************************************************
                    '**************************************
                    'Calcul pour d<30
                    '**************************************
                    '****************************************
                    'Plancher bas/mur
                    '****************************************
                    If CB_choix.Text = "plancher bas / mur" Then
                        '******************************************
                        'epaisseur d intermédiare
                        '******************************************
                        If ePB <= 30 And ePB >= 15 And emur <= 30 And emur >= 20 Then
                            '*************************
                            'Béton à ossature lourde
                            'Brique
                            '******************************

                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                ' Within one thickness block each If tests a distinct combination,
                                ' so at most one of them assigns psi and their order does not
                                ' change the result. Every d uses the same chart values; the
                                ' distance only enters afterwards as a factor.
                                If plein = True Then
                                    ' In every exterior-insulated, uninsulated-floor call of this
                                    ' shape in the file, the last two chart values are the first
                                    ' two times 1.15. For example, 0.44 × 1.15 = 0.506 and 0.51 ×
                                    ' 1.15 = 0.5865. A chart row edited on one side loses that
                                    ' ratio unless both pairs are changed.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.44, 0.51, 0.506, 0.5865)
                                ElseIf plein = False Then
                                    ' Worked example with Ris = 2 and emur = 25. The first itePT
                                    ' gives 0.35 + 0.05 × 0.5 = 0.375 at 20 cm, and the second
                                    ' gives 0.4025 + 0.0575 × 0.5 = 0.43125 at 30 cm. The outer
                                    ' call then gives 0.375 + 0.05625 × 0.5 = 0.403125, which is
                                    ' shown as 0.403 when d is 30 or less.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.35, 0.4, 0.4025, 0.46)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' In the "sous face" rows with an upper wall bound of 30, the
                                    ' second value is the first times 1.2. For example, 0.68 × 1.2
                                    ' = 0.816 and 0.62 × 1.2 = 0.744.
                                    psi = itePT(20, emur, 30, 0.68, 0.816)
                                ElseIf plein = False Then
                                    ' Only emur is interpolated in the sous face rows. Ris is not
                                    ' passed, so changing the insulation resistance leaves psi
                                    ' unchanged in this case. With emur = 25 the result is 0.62 +
                                    ' 0.124 × 0.5 = 0.682.
                                    psi = itePT(20, emur, 30, 0.62, 0.744)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' The par dessus rows under this junction keep a 1.25 ratio
                                    ' between the 30 cm and 20 cm values: 0.46 × 1.25 = 0.575 and
                                    ' 0.31 × 1.25 = 0.3875. Changing one end of a pair without the
                                    ' other breaks that ratio.
                                    psi = itePT(20, emur, 30, 0.46, 0.575)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.31, 0.3875)
                                End If
                            End If
                            '*********************
                            'Béton plein
                            'Brique
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' A béton plein floor under a brick wall reuses exactly the
                                    ' non isolé values of the ossature lourde floor above. Editing
                                    ' one of the two rows alone would make these floor types give
                                    ' different psi for the same entries.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.44, 0.51, 0.506, 0.5865)
                                ElseIf plein = False Then
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.35, 0.4, 0.4025, 0.46)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' The béton plein sous face values sit 0.03 above the ossature
                                    ' lourde ones at 20 cm (0.71 against 0.68, and 0.65 against
                                    ' 0.62). The 1.2 ratio turns that gap into 0.036 at 30 cm.
                                    psi = itePT(20, emur, 30, 0.71, 0.852)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.65, 0.78)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' Here the second value is the first times 1.25: 0.48 × 1.25 =
                                    ' 0.6 and 0.32 × 1.25 = 0.4.
                                    psi = itePT(20, emur, 30, 0.48, 0.6)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.32, 0.4)
                                End If
                            End If
                            '***************************
                            'Dallage
                            'Brique
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' At the chart corners the nested interpolation returns a
                                    ' stored value unchanged. Ris = 3 with emur = 20 gives 0.41,
                                    ' and Ris = 1 with emur = 30 gives 0.3795.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.41, 0.3795, 0.4715)
                                ElseIf plein = False Then
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.28, 0.32, 0.322, 0.368)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' The dallage sous face values are about half those of a béton
                                    ' plein floor (0.36 against 0.71 when plein), so for this
                                    ' insulation the floor type weighs more than the wall
                                    ' thickness.
                                    psi = itePT(20, emur, 30, 0.36, 0.432)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.33, 0.396)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    psi = itePT(20, emur, 30, 0.29, 0.3625)
                                ElseIf plein = False Then
                                    ' With emur = 24 this gives 0.19 + 0.0475 × 0.4 = 0.209. With
                                    ' emur = 30 it gives 0.2375, the stored upper value.
                                    psi = itePT(20, emur, 30, 0.19, 0.2375)
                                End If
                            End If
                            '**********************************************************
                            '***********************************************************
                            '***********************
                            'Béton plein
                            'béton banché et bpl
                            '*************************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                ' The "béton banché" and "béton préfabriqué lourd" walls share one
                                ' row and have no plein split. RB_plein has no effect on these
                                ' cases.
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.54, 0.75, 0.621, 0.8625)
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                ' With no plein split and a 1.2 ratio, this row reaches 1.008 at
                                ' emur = 30. psi can therefore exceed 1, and the display then
                                ' shows 1.008.
                                psi = itePT(20, emur, 30, 0.84, 1.008)
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                ' The par dessus pair for these walls again uses the 1.25 ratio:
                                ' 0.68 × 1.25 = 0.85. With emur = 25 the result is 0.765.
                                psi = itePT(20, emur, 30, 0.68, 0.85)
                            End If
                            '***********************
                            'Dallage
                            'béton banché et bpl
                            '*************************************************
                            If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                ' These dallage values equal the plein row of béton de granulats
                                ' on a dallage floor in the next block. The two must be kept
                                ' together if either chart row changes.
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.45, 0.61, 0.5175, 0.7015)
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                ' psi runs linearly from 0.44 at emur = 20 to 0.528 at emur = 30.
                                ' For example, emur = 27.5 gives 0.44 + 0.088 × 0.75 = 0.506.
                                psi = itePT(20, emur, 30, 0.44, 0.528)
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                ' With emur = 25 the result is 0.51 + 0.1275 × 0.5 = 0.57375,
                                ' shown as 0.574 when d is 30 or less.
                                psi = itePT(20, emur, 30, 0.51, 0.6375)
                            End If
                        End If
                        '*************************
                        'epaisseur d grande
                        '*********************************************
                        If ePB <= 30 And ePB >= 15 And emur <= 40 And emur >= 20 Then
                            '******************************************
                            'Béton à ossature lourde
                            'béton de granulats
                            '*******************************
                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                ' This guard admits walls from 20 to 40, which contains the whole
                                ' 20 to 30 range of the previous block, so both guards pass for a
                                ' wall of 20 to 30. They still cannot both assign psi: the
                                ' previous block never tests "béton de granulats", and this block
                                ' tests no other wall.
                                If plein = True Then
                                    ' The wall range passed is 20 to 30, while this block admits
                                    ' walls up to 40, and itePT does not clamp x. For example, Ris
                                    ' = 1 with emur = 40 gives 0.52 + (0.598 − 0.52) × 2 = 0.676,
                                    ' which continues the 20 to 30 slope.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.75, 0.598, 0.8625)
                                ElseIf plein = False Then
                                    ' Here 0.4 × 1.15 = 0.46 equals the second value. Ris = 3 with
                                    ' emur = 20 and Ris = 1 with emur = 30 therefore both return
                                    ' 0.46.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.4, 0.46, 0.46, 0.529)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' At the upper wall bound of 40, the second value is the first
                                    ' times 1.3 for "sous face" (0.81 × 1.3 = 1.053). For "par
                                    ' dessus" it is the first times 1.4 (0.66 × 1.4 = 0.924).
                                    psi = itePT(20, emur, 40, 0.81, 1.053)
                                ElseIf plein = False Then
                                    ' With emur = 30, halfway along the 20 to 40 range passed
                                    ' here, the result is 0.65 + 0.195 × 0.5 = 0.7475.
                                    psi = itePT(20, emur, 40, 0.65, 0.845)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    psi = itePT(20, emur, 40, 0.66, 0.924)
                                ElseIf plein = False Then
                                    ' The not-plein par dessus pair keeps the 1.4 ratio: 0.39 ×
                                    ' 1.4 = 0.546. With emur = 30 the result is 0.468.
                                    psi = itePT(20, emur, 40, 0.39, 0.546)
                                End If
                            End If
                            '**********************
                            'Béton plein
                            'béton de granulats
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' This plein row equals the béton banché and préfabriqué lourd
                                    ' row of the béton plein floor in the previous block. Like the
                                    ' ossature lourde row above, it passes 20 and 30 as wall
                                    ' bounds inside a guard that reaches 40.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.54, 0.75, 0.621, 0.8625)
                                ElseIf plein = False Then
                                    ' 0.38 × 1.15 = 0.437. With Ris = 2 and emur = 20, this
                                    ' returns the mean of 0.38 and 0.46, which is 0.42.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.38, 0.46, 0.437, 0.529)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' With the 1.3 ratio this row reaches 1.092 at emur = 40. That
                                    ' is the largest stored end value among the béton de granulats
                                    ' rows of this block.
                                    psi = itePT(20, emur, 40, 0.84, 1.092)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 40, 0.68, 0.884)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' 0.68 × 1.4 = 0.952 and 0.4 × 1.4 = 0.56. The par dessus rows
                                    ' of the béton plein floor use the same 1.4 ratio as the
                                    ' ossature lourde floor.
                                    psi = itePT(20, emur, 40, 0.68, 0.952)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 40, 0.4, 0.56)
                                End If
                            End If
                            '*********************
                            'Dallage
                            'béton de granulats
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.45, 0.61, 0.5175, 0.7015)
                                ElseIf plein = False Then
                                    ' With Ris = 1 and emur = 25 the result is 0.31 + 0.0465 × 0.5
                                    ' = 0.33325. The stored values follow the same 1.15 pattern
                                    ' (0.31 × 1.15 = 0.3565).
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.31, 0.37, 0.3565, 0.4255)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' 0.44 × 1.3 = 0.572, the same 1.3 ratio as the other sous
                                    ' face rows bounded at 40. With emur = 30 the result is 0.506.
                                    psi = itePT(20, emur, 40, 0.44, 0.572)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 40, 0.35, 0.455)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    psi = itePT(20, emur, 40, 0.51, 0.714)
                                ElseIf plein = False Then
                                    ' emur = 30 gives 0.24 + 0.096 × 0.5 = 0.288. That is less
                                    ' than half the plein result at the same thickness, 0.51 +
                                    ' 0.204 × 0.5 = 0.612.
                                    psi = itePT(20, emur, 40, 0.24, 0.336)
                                End If
                            End If
                        End If

                        '*********************************************
                        'Plancher haut/mur
                        '*****************************************
                    ElseIf CB_choix.Text = "plancher haut / mur" Then
                        '**************************************************************
                        'epaisseur d intermédiare
                        '*****************************************************
                        If ePB <= 30 And ePB >= 15 And emur <= 30 And emur >= 20 Then
                            '******************************************
                            'Béton à ossature lourde
                            'brique/ bdg
                            '*********************************
                            If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' Under the upper floor choice, an ossature lourde floor
                                    ' treats brick and aggregate-concrete walls alike. A "béton
                                    ' plein" floor below has separate rows for each. No "dallage"
                                    ' case exists for this junction, so that floor type leaves psi
                                    ' unchanged.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.42, 0.48, 0.483, 0.552)
                                ElseIf plein = False Then
                                    ' The not-plein values 0.33, 0.37, 0.3795, 0.4255 are repeated
                                    ' for the béton plein floor with a brick wall below. Under
                                    ' this junction, the two floor types give identical psi for
                                    ' brick.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.37, 0.3795, 0.4255)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' Under the upper-floor junction the sous face pair uses a
                                    ' 1.25 ratio: 0.52 × 1.25 = 0.65 and 0.36 × 1.25 = 0.45. With
                                    ' emur = 25 the plein result is 0.585.
                                    psi = itePT(20, emur, 30, 0.52, 0.65)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.36, 0.45)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' Here the par dessus pair uses 1.2: 0.74 × 1.2 = 0.888 and
                                    ' 0.7 × 1.2 = 0.84. The plein and not-plein results differ by
                                    ' only 0.04 at 20 cm.
                                    psi = itePT(20, emur, 30, 0.74, 0.888)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.7, 0.84)
                                End If
                            End If
                            '********************
                            'Béton plein
                            '**************************
                            'brique/bdg
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' These are the same values as the ossature lourde row above.
                                    ' For a brick wall in the non isolé case, the floor type
                                    ' therefore makes no difference.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.42, 0.48, 0.483, 0.552)
                                ElseIf plein = False Then
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.37, 0.3795, 0.4255)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' These are also identical to the ossature lourde sous face
                                    ' values. The béton plein floor departs from that floor only
                                    ' in the par dessus rows below (0.76 against 0.74 when plein).
                                    psi = itePT(20, emur, 30, 0.52, 0.65)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.36, 0.45)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' 0.76 × 1.2 = 0.912 and 0.72 × 1.2 = 0.864. When plein, emur
                                    ' = 25 gives 0.76 + 0.152 × 0.5 = 0.836.
                                    psi = itePT(20, emur, 30, 0.76, 0.912)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.72, 0.864)
                                End If
                            End If
                            '*********************************
                            'béton plein
                            'béton de granulats
                            '**************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                If plein = True Then
                                    ' 0.52 × 1.15 = 0.598 and 0.72 × 1.15 = 0.828. With Ris = 2
                                    ' and emur = 20 the result is the mean of 0.52 and 0.72, which
                                    ' is 0.62.
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.72, 0.598, 0.828)
                                ElseIf plein = False Then
                                    psi = iteGT(1, Ris, 3, 20, emur, 30, 0.31, 0.35, 0.3565, 0.4025)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                If plein = True Then
                                    ' This pair uses 1.2 (0.72 × 1.2 = 0.864, and 0.43 × 1.2 =
                                    ' 0.516). The brick sous face rows under this junction use
                                    ' 1.25.
                                    psi = itePT(20, emur, 30, 0.72, 0.864)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.43, 0.516)
                                End If
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                If plein = True Then
                                    ' 0.79 × 1.2 = 0.948. The béton banché and préfabriqué lourd
                                    ' walls below reuse this plein pair unchanged.
                                    psi = itePT(20, emur, 30, 0.79, 0.948)
                                ElseIf plein = False Then
                                    psi = itePT(20, emur, 30, 0.72, 0.864)
                                End If
                            End If
                            '*************************************
                            'béton plein
                            'béton banché et bpl
                            '*************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                                ' This row uses the same values as the plein row for "béton de
                                ' granulats" on a "béton plein" floor, with no plein split.
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.72, 0.598, 0.828)
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                                ' The upper value follows a 1.25 ratio (0.72 × 1.25 = 0.9). The
                                ' béton de granulats plein row, which starts from the same 0.72,
                                ' ends at 0.864.
                                psi = itePT(20, emur, 30, 0.72, 0.9)
                            End If
                            '*************************************************
                            If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                                ' This equals the plein par dessus row of béton de granulats, with
                                ' no plein split. With emur = 25 the result is 0.869.
                                psi = itePT(20, emur, 30, 0.79, 0.948)
                            End If
                        End If
                    End If
                    '******************************************************************************************
                    'verifier si les chiffres entrés pour le calcul de psi sont dans l'abaque 
                    If verifepmur(emur) = True And verifepPB(ePB) = True And verifRis(Ris) = True Then
                        ' Fdc is raised before the junction test. A choice other than the two
                        ' below therefore sets it without writing TB_psi. If any of the three
                        ' range checks fails, there is no Else here, and TB_psi keeps whatever it
                        ' showed before.
                        Fdc = True
                        ' The only junction choices handled on this path are "plancher haut / mur"
                        ' and "plancher bas / mur". No case above assigns psi for "plancher
                        ' intermédiaire / mur".
                        If CB_choix.Text = "plancher haut / mur" Then
                            ' verifd has accepted d as a number. The factor applies only strictly
                            ' above 30; d = 30 keeps the chart value.
                            If CDbl(TB_d.Text) > 30 Then
                                ' Upper-floor factor 0.9. For example, a chart psi of 0.5 becomes
                                ' 0.45.
                                psi = psi * 0.9
                                ' "0.###" keeps at most three decimals and drops trailing zeros,
                                ' so 0.45 shows as 0.45 and 1 shows as 1.
                                TB_psi.Text = Format(psi, "0.###")
                            Else
                                ' With d of 30 or less no factor is applied. The Ris = 2, emur =
                                ' 20 example of the béton plein and béton de granulats case shows
                                ' as 0.62.
                                TB_psi.Text = Format(psi, "0.###")
                            End If
                        ElseIf CB_choix.Text = "plancher bas / mur" Then
                            ' TB_d.Text is converted again here instead of being kept from verifd.
                            ' The threshold of 30 and its strict comparison match the upper-floor
                            ' branch.
                            If CDbl(TB_d.Text) > 30 Then
                                ' Lower-floor factor 0.88, a little stronger than the upper one.
                                ' For example, 0.5865 × 0.88 = 0.51612, displayed as 0.516.
                                psi = psi * 0.88
                                TB_psi.Text = Format(psi, "0.###")
                            Else
                                ' For d of 30 or less the chart value is shown as it is. The Ris =
                                ' 2, emur = 25 brick example on an ossature lourde floor displays
                                ' as 0.403.
                                TB_psi.Text = Format(psi, "0.###")
                            End If
                        End If
                    End If
                Else
                    ' Assigning the number 0 to Text displays "0". This clears any earlier result,
                    ' so a rejected d leaves no previous psi on screen.
                    TB_psi.Text = 0
                    ' TB_psi is updated before the modal message opens, so the 0 is already
                    ' visible behind the dialog.
                    MsgBox("la valeur de d n'est pas recevable")
                End If
            Else
                '*****************************************************************
                'verification des epaisseur et resistance\ 
                '*****************************************************************
                ePB = TB_ePB.Text
                ' Without d, this path serves all three junction choices. It adds the "non isolé"
                ' and "intérieure" wall cases to the exterior ones and applies no distance factor.
                ' The exterior rows repeat the chart values of the d path.
                emur = TB_emur.Text
                ' As on the d path, all three boxes are read whatever case follows. Cases that
                ' ignore Ris or a thickness still need that entry to pass the range checks at the
                ' end, or TB_psi shows 0.
                Ris = TB_Ris.Text

                ' Same rule as on the d path: only a checked RB_plein counts as plein.
                If RB_plein.Checked Then
                    plein = True
                Else
                    plein = False
                End If
                '*******************************************************************
                '****************************************
                'Plancher bas/mur
                '****************************************
                If CB_choix.Text = "plancher bas / mur" Then
                    '******************************************
                    'épaisseur intermédiare
                    '******************************************
                    If ePB <= 30 And ePB >= 15 And emur <= 30 And emur >= 20 Then
                        '******************************************
                        'Béton à ossature lourde
                        'Brique
                        '******************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' With floor and wall both uninsulated, the call passes the floor
                            ' thickness between 15 and 30 and no Ris. The final check of the
                            ' handler likewise skips the resistance message in this case.
                            psi = itePT(15, ePB, 30, 0.29, 0.4)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' Both the resistance (1 to 3) and the floor thickness (15 to 30)
                                ' are passed here, and plein and not plein have separate chart
                                ' rows.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.58, 0.65, 0.73, 0.84)
                            Else
                                ' Unlike the exterior rows, the not-plein values here exceed the
                                ' plein ones (0.61 against 0.58). Ris = 2 with ePB = 15 gives
                                ' 0.645, halfway between 0.61 and 0.68.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.61, 0.68, 0.76, 0.88)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' These are fixed chart values. Neither thickness nor resistance
                                ' enters, only plein.
                                psi = 0.34
                            ElseIf plein = False Then
                                ' Ris plays no part in this value. The range check at the end of
                                ' this path still passes Ris to verifRis before TB_psi shows the
                                ' result.
                                psi = 0.26
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            ' The interior-insulated, uninsulated-floor row 0.25, 0.22, 0.37, 0.32
                            ' is the same for every floor and wall type of the lower-floor
                            ' junction.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            ' ePB = 20 gives 0.52 + 0.19 × 5 / 15 ≈ 0.5833, shown as 0.583. The
                            ' wall thickness matters only through the guard.
                            psi = itePT(15, ePB, 30, 0.52, 0.71)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' In this case the only variable passed is the insulation resistance,
                            ' between 1 and 3. Neither emur nor ePB is passed, so within the guard
                            ' they have no effect.
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*********************
                        'brique
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                ' For exterior insulation, Ris and emur are interpolated exactly
                                ' as on the d path. The difference is that this path never applies
                                ' the 0.88 or 0.9 factor afterwards.
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.44, 0.51, 0.506, 0.5865)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.35, 0.4, 0.4025, 0.46)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.68, 0.816)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.62, 0.744)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.46, 0.575)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.31, 0.3875)
                            End If
                        End If
                        '*********************
                        'Béton plein
                        'Brique
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' At ePB = 15 this returns 0.28, and at ePB = 30 it returns 0.38.
                            ' Halfway, at 22.5, it gives 0.33.
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' The second and third values are equal, which makes the surface
                                ' symmetric. Ris = 2 with ePB = 22.5 gives 0.745 and 0.875 from
                                ' the inner calls and 0.81 overall, the same as the two
                                ' off-diagonal corners.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.68, 0.81, 0.81, 0.94)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.7, 0.84, 0.84, 0.97)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' The béton plein floor takes 0.36 and 0.27 here, against 0.34 and
                                ' 0.26 for the ossature lourde floor.
                                psi = 0.36
                            ElseIf plein = False Then
                                psi = 0.27
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            ' The béton plein and dallage floors share 0.62 and 0.84 for interior
                            ' insulation with sous face. The ossature lourde floor uses 0.52 and
                            ' 0.71.
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' psi falls as Ris rises: Ris = 1 gives 0.08, Ris = 2 gives 0.07 and
                            ' Ris = 3 gives 0.06.
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*********************
                        'brique
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.44, 0.51, 0.506, 0.5865)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.35, 0.4, 0.4025, 0.46)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.71, 0.852)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.65, 0.78)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.48, 0.6)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.32, 0.4)
                            End If
                        End If
                        '***************************
                        'Dallage
                        'Brique
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' The dallage floor shares the béton plein non isolé row, which runs
                            ' from 0.28 to 0.38 over ePB.
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' These are the same symmetric values as the béton plein floor
                                ' with a brick wall. For an uninsulated wall with sous face
                                ' insulation, these two floors give the same psi.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.68, 0.81, 0.81, 0.94)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.7, 0.84, 0.84, 0.97)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' Of the three brick floors, dallage takes the highest fixed par
                                ' dessus values: 0.39 and 0.29, against 0.36 and 0.27 for béton
                                ' plein and 0.34 and 0.26 for ossature lourde.
                                psi = 0.39
                            ElseIf plein = False Then
                                psi = 0.29
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            ' Ris = 1 with ePB = 30 returns 0.37, and Ris = 3 with ePB = 30
                            ' returns 0.32. Both stored pairs decrease with Ris, so psi in this
                            ' row falls as the resistance rises at any thickness in the guard.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' A dallage floor with interior wall insulation and insulation on top
                            ' uses 0.13 and 0.09. The other floor types use 0.08 and 0.06 for the
                            ' same case.
                            psi = itePT(1, Ris, 3, 0.13, 0.09)
                        End If
                        '*********************
                        'brique
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.41, 0.3795, 0.4715)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.28, 0.32, 0.322, 0.368)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.36, 0.432)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.33, 0.396)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.29, 0.3625)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.19, 0.2375)
                            End If
                        End If
                        '**********************************************************
                        '***********************************************************
                        '***********************
                        'Béton plein
                        'béton banché et bpl
                        '********************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' The uninsulated row 0.28, 0.38 is shared by "béton plein" and
                            ' "dallage" floors across these wall types. The ossature lourde floor
                            ' uses 0.29, 0.4.
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            ' There is no plein split for these walls. The values equal the plein
                            ' row of "béton de granulats" on the same floor.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.65, 0.78, 0.78, 0.91)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            ' This is a single fixed value, with no thickness, resistance or plein
                            ' dependence.
                            psi = 0.55
                        End If
                        '**************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '**********************
                        'béton banché
                        'béton coulé sur place et béton préfabriqué lourd
                        '************************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            ' These concrete walls have no plein split for exterior insulation.
                            ' RB_plein is read above but has no effect when this case is selected.
                            psi = iteGT(1, Ris, 3, 20, emur, 30, 0.54, 0.75, 0.621, 0.8625)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(20, emur, 30, 0.84, 1.008)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(20, emur, 30, 0.68, 0.85)
                        End If
                        '***********************
                        'Dallage
                        'béton banché et bpl
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            ' These are the same values as the béton plein floor above for these
                            ' walls. Ris = 2 with ePB = 22.5 gives the centre value 0.78.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.65, 0.78, 0.78, 0.91)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            ' The dallage floor gives 0.57 where béton plein gives 0.55, with no
                            ' dependence on plein for these walls.
                            psi = 0.57
                        End If
                        '**************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' Ris = 2 gives 0.11, halfway between the dallage values 0.13 and
                            ' 0.09.
                            psi = itePT(1, Ris, 3, 0.13, 0.09)
                        End If
                        '************************
                        'béton banché
                        'béton coulé sur place et béton préfabriqué lourd
                        '***********************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 20, emur, 30, 0.45, 0.61, 0.5175, 0.7015)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(20, emur, 30, 0.44, 0.528)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(20, emur, 30, 0.51, 0.6375)
                        End If
                    End If
                    '*************************
                    'epaisseur grande
                    '*********************************************
                    If ePB <= 30 And ePB >= 15 And emur <= 40 And emur >= 20 Then
                        '******************************************
                        'Béton à ossature lourde
                        'béton de granulats
                        '*******************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' Here the floor thickness range (15 to 30) is passed rather than the
                            ' wall's, so a wall thickness up to 40 only matters through the guard.
                            psi = itePT(15, ePB, 30, 0.29, 0.4)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' Ris = 1 with ePB = 15 returns 0.55, and Ris = 3 with ePB = 30
                                ' returns 0.81. The not-plein row below is 0.05 higher at every
                                ' corner, so for any Ris and ePB the two results differ by exactly
                                ' 0.05.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.55, 0.62, 0.7, 0.81)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.6, 0.67, 0.75, 0.86)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' These are fixed chart values, picked by plein alone.
                                psi = 0.52
                            Else
                                ' For an ossature lourde floor with a béton de granulats wall, the
                                ' plein value 0.52 is far above the not-plein 0.3. For brick on
                                ' the same floor the values are 0.34 and 0.26.
                                psi = 0.3
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.52, 0.71)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*********************
                        'béton de granulats
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                ' As on the d path, walls between 30 and 40 pass the guard, but
                                ' this call's wall bounds are 20 and 30. Their psi comes from the
                                ' same straight-line continuation: Ris = 1 with emur = 40 gives
                                ' 0.676.
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.75, 0.598, 0.8625)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.4, 0.46, 0.46, 0.529)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 40, 0.81, 1.053)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.65, 0.845)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 40, 0.66, 0.924)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.39, 0.546)
                            End If
                        End If
                        '**********************
                        'Béton plein
                        'béton de granulats
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' The béton plein floor uses the 0.28, 0.38 non isolé row for this
                            ' wall too, the same as for brick.
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' The values are symmetric again. Ris = 2 with ePB = 22.5 gives
                                ' 0.78, the value shared by the two off-diagonal corners.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.65, 0.78, 0.78, 0.91)
                            Else
                                ' The not-plein row 0.69, 0.83, 0.83, 0.96 is symmetric as well
                                ' and centred on 0.83. It lies 0.04 or 0.05 above the plein row at
                                ' each corner.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.69, 0.83, 0.83, 0.96)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' The plein value 0.55 is the one the béton banché and préfabriqué
                                ' lourd walls take with no plein split.
                                psi = 0.55
                            Else
                                psi = 0.32
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*********************
                        'béton de granulats
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.54, 0.75, 0.621, 0.8625)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.38, 0.46, 0.437, 0.529)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 40, 0.84, 1.092)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.68, 0.884)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 40, 0.68, 0.952)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.4, 0.56)
                            End If
                        End If
                        '***************************
                        'Dallage
                        'béton de granulats
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            psi = itePT(15, ePB, 30, 0.28, 0.38)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' The dallage floor repeats exactly the béton plein sous face
                                ' values for this wall, for both plein and not plein.
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.65, 0.78, 0.78, 0.91)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.69, 0.83, 0.83, 0.96)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' For dallage the values are 0.57 and 0.34, each 0.02 above the
                                ' béton plein values 0.55 and 0.32.
                                psi = 0.57
                            Else
                                psi = 0.34
                            End If
                        End If
                        '**************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.25, 0.22, 0.37, 0.32)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(15, ePB, 30, 0.62, 0.84)
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' The dallage floor again uses 0.13 and 0.09 rather than 0.08 and 0.06
                            ' for interior insulation with insulation on top. Ris = 2 gives 0.11.
                            psi = itePT(1, Ris, 3, 0.13, 0.09)
                        End If
                        '*********************
                        'béton de granulats
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.45, 0.61, 0.5175, 0.7015)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.31, 0.37, 0.3565, 0.4255)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 40, 0.44, 0.572)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.35, 0.455)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "dallage" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' When plein this ends at 0.714 for a 40 cm wall, and when not
                                ' plein at 0.336. RB_plein therefore more than doubles psi in this
                                ' case.
                                psi = itePT(20, emur, 40, 0.51, 0.714)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 40, 0.24, 0.336)
                            End If
                        End If
                    End If
                    '*********************************************
                    'plancher intermédiaire / mur 
                    '*****************************************
                ElseIf CB_choix.Text = "plancher intermédiaire / mur" Then

                    ' On the intermediate-floor junction CB_isoPB is never tested. Every call in
                    ' this block passes 15 and 20 as the floor thickness bounds.
                    If ePB <= 30 And ePB >= 15 And emur <= 30 And emur >= 20 Then
                        '******************************************
                        'Béton à ossature lourde
                        'Brique
                        '******************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" Then
                            ' The uninsulated-wall rows depend on the floor thickness and on plein
                            ' only. Ris is not passed.
                            If plein = True Then
                                ' The floor bounds passed are 15 and 20, while the guard lets ePB
                                ' reach 30, and itePT continues the line beyond 20. ePB = 30 gives
                                ' 0.64 + 0.12 × 3 = 1.0.
                                psi = itePT(15, ePB, 20, 0.64, 0.76)
                            Else
                                ' The not-plein value is 0.06 above the plein one at both floor
                                ' bounds, so the gap is 0.06 for every ePB.
                                psi = itePT(15, ePB, 20, 0.7, 0.82)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" Then
                            If plein = True Then
                                ' In the interior-insulated rows, the second value of each pair is
                                ' lower than the first, and the second pair is higher than the
                                ' first pair.
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.76, 0.65, 0.88, 0.75)
                            Else
                                ' Ris = 1 with ePB = 20 returns the third value, 0.81. Ris = 3
                                ' with ePB = 15 returns 0.6.
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.7, 0.6, 0.81, 0.7)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" Then
                            ' Exterior wall insulation gives the same values, 0.13, 0.06, 0.17,
                            ' 0.07, for every floor and wall type in this block, and plein is not
                            ' consulted.
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                        '*********************
                        'Béton plein
                        'Brique
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" Then
                            If plein = True Then
                                ' The béton plein floor adds 0.04 to the ossature lourde brick
                                ' values at 15 cm (0.68 against 0.64 when plein, and 0.74 against
                                ' 0.7 when not plein).
                                psi = itePT(15, ePB, 20, 0.68, 0.82)
                            Else
                                psi = itePT(15, ePB, 20, 0.74, 0.88)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" Then
                            If plein = True Then
                                ' The corner at Ris = 1 and ePB = 20 is 1.0, which the 0.###
                                ' format displays as 1.
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.84, 0.73, 1.0, 0.89)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.76, 0.67, 0.89, 0.79)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                        '********************
                        'béton à ossature lourde
                        'béton de granulats
                        '************************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" Then
                            If plein = True Then
                                ' For this wall the plein and not-plein rows differ by 0.12 at 15
                                ' cm and by 0.13 at 20 cm.
                                psi = itePT(15, ePB, 20, 0.55, 0.67)
                            Else
                                psi = itePT(15, ePB, 20, 0.67, 0.8)
                            End If

                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" Then
                            If plein = True Then
                                ' Ris = 2 with ePB = 15 gives 0.745, the mean of 0.82 and 0.67.
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.82, 0.67, 0.92, 0.76)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.7, 0.59, 0.81, 0.68)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                        '*********************
                        'béton plein
                        'béton de granulats 
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" Then
                            If plein = True Then
                                psi = itePT(15, ePB, 20, 0.6, 0.74)
                            Else
                                ' When not plein, this row is 0.11 above the plein one at both
                                ' bounds, so the gap is 0.11 for every ePB.
                                psi = itePT(15, ePB, 20, 0.71, 0.85)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" Then
                            If plein = True Then
                                ' The 1.1 corner at Ris = 1 and ePB = 20 is the largest chart
                                ' value of this block.
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.94, 0.81, 1.1, 0.99)
                            Else
                                psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.8, 0.7, 0.95, 0.84)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                        '********************************************
                        'béton plein
                        'béton banche
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton banché" And CB_isomur.Text = "non isolé" Then
                            ' A "béton banché" wall on a "béton plein" floor takes the plein row
                            ' of "béton de granulats" (0.6, 0.74) whatever RB_plein says. The
                            ' "béton préfabriqué lourd" rows below repeat the same three values.
                            psi = itePT(15, ePB, 20, 0.6, 0.74)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton banché" And CB_isomur.Text = "intérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.94, 0.81, 1.1, 0.99)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton banché" And CB_isomur.Text = "extérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton préfabriqué lourd" And CB_isomur.Text = "non isolé" Then
                            ' Here the préfabriqué lourd wall is tested apart from béton banché
                            ' rather than through an Or. Its three calls carry the same arguments
                            ' as the banché ones.
                            psi = itePT(15, ePB, 20, 0.6, 0.74)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton préfabriqué lourd" And CB_isomur.Text = "intérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.94, 0.81, 1.1, 0.99)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton préfabriqué lourd" And CB_isomur.Text = "extérieure" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 20, 0.13, 0.06, 0.17, 0.07)
                        End If
                    End If
                    '********************************************
                    'Plancher haut / mur
                    '******************************
                ElseIf CB_choix.Text = "plancher haut / mur" Then
                    ' On the upper-floor junction without d, "dallage" floors are not tested, so
                    ' they leave psi unchanged.
                    If ePB <= 30 And ePB >= 15 And emur <= 30 And emur >= 20 Then
                        '******************************************
                        'Béton à ossature lourde
                        'brique/ bdg
                        '*********************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            ' Uninsulated upper junctions use 0.25 and 0.35 over the floor
                            ' thickness for every wall type in this block.
                            psi = itePT(15, ePB, 30, 0.25, 0.35)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            ' These are fixed values picked by plein alone, with no thickness or
                            ' resistance.
                            If plein = True Then
                                psi = 0.36
                            Else
                                psi = 0.27
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' With insulation on top of an upper floor and an uninsulated
                                ' wall, the resistance bound passed is 5 instead of the 3 used
                                ' elsewhere.
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.66, 0.73, 0.86, 0.99)
                            ElseIf plein = False Then
                                ' The resistance bound here is 5. Ris = 3, halfway along the 1 to
                                ' 5 range, with ePB = 15 gives 0.69 + 0.07 × 0.5 = 0.725.
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.69, 0.76, 0.89, 1.02)
                            End If
                        End If
                        '******************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            ' The interior-insulated, uninsulated-floor row on an ossature lourde
                            ' floor is 0.2, 0.17, 0.29, 0.25. A "béton plein" floor uses 0.22,
                            ' 0.19, 0.31, 0.27.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.2, 0.17, 0.29, 0.25)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            ' The only variable passed here is the resistance, between 1 and 3.
                            ' The thicknesses do not enter.
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '***********************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            ' Interior wall insulation with insulation on top uses the floor
                            ' thickness alone, with separate plein rows.
                            If plein = True Then
                                ' ePB = 15 gives 0.58, and ePB = 30 gives 0.8. Ris does not enter
                                ' this case.
                                psi = itePT(15, ePB, 30, 0.58, 0.8)
                            ElseIf plein = False Then
                                psi = itePT(15, ePB, 30, 0.54, 0.75)
                            End If
                        End If
                        '*************************************************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.42, 0.48, 0.483, 0.552)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.37, 0.3795, 0.4255)
                            End If
                        End If
                        '******************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.52, 0.65)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.36, 0.45)
                            End If
                        End If
                        '***************************************
                        If CB_PB.Text = "béton à ossature lourde" And (CB_mur.Text = "brique" Or CB_mur.Text = "béton de granulats") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.74, 0.888)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.7, 0.84)
                            End If
                        End If
                        '********************
                        'Béton plein
                        '**************************
                        'brique/bdg
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            psi = itePT(15, ePB, 30, 0.25, 0.35)
                        End If
                        '*********************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' These are the same fixed values as the ossature lourde floor
                                ' with these walls.
                                psi = 0.36
                            Else
                                psi = 0.27
                            End If
                        End If
                        '************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' The two value pairs in these calls are identical, 0.73, 0.81 and
                                ' 0.77, 0.85.
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.73, 0.81, 0.73, 0.81)
                            ElseIf plein = False Then
                                ' Because both pairs are equal, the outer interpolation over ePB
                                ' returns the inner value at any thickness, so only Ris changes
                                ' the result. For example, Ris = 3 gives 0.77 + 0.08 × 0.5 = 0.81.
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.77, 0.85, 0.77, 0.85)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            ' The "béton plein" floor rows for interior insulation are the same
                            ' for brick, aggregate concrete, banché and prefabricated walls.
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.22, 0.19, 0.31, 0.27)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*****************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' When plein, ePB = 22.5 gives 0.68 + 0.26 × 0.5 = 0.81.
                                psi = itePT(15, ePB, 30, 0.68, 0.94)
                            ElseIf plein = False Then
                                psi = itePT(15, ePB, 30, 0.64, 0.88)
                            End If
                        End If
                        '*********************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.42, 0.48, 0.483, 0.552)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.33, 0.37, 0.3795, 0.4255)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.52, 0.65)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.36, 0.45)
                            End If
                        End If
                        '******************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "brique" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.76, 0.912)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.72, 0.864)
                            End If
                        End If
                        '*********************************
                        'béton plein
                        'béton de granulats
                        '**************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            psi = itePT(15, ePB, 30, 0.25, 0.35)
                        End If
                        '*********************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                ' The béton de granulats wall on a béton plein floor takes 0.45
                                ' and 0.32, above the 0.36 and 0.27 used for brick.
                                psi = 0.45
                            Else
                                psi = 0.32
                            End If
                        End If
                        '************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' Ris = 5 with ePB = 30 returns the corner 1.05, and Ris = 5 with
                                ' ePB = 15 returns 0.76.
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.68, 0.76, 0.9, 1.05)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.75, 0.83, 0.97, 1.12)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.22, 0.19, 0.31, 0.27)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*****************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                ' When plein, psi runs from 0.7 to 0.97 over ePB. The béton banché
                                ' and préfabriqué lourd walls below reuse this plein row without a
                                ' split.
                                psi = itePT(15, ePB, 30, 0.7, 0.97)
                            ElseIf plein = False Then
                                psi = itePT(15, ePB, 30, 0.66, 0.91)
                            End If
                        End If
                        '*********************
                        'béton de granulats
                        'extérieur
                        '************************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            If plein = True Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.72, 0.598, 0.828)
                            ElseIf plein = False Then
                                psi = iteGT(1, Ris, 3, 20, emur, 30, 0.31, 0.35, 0.3565, 0.4025)
                            End If
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.72, 0.864)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.43, 0.516)
                            End If
                        End If
                        '*****************************************************
                        If CB_PB.Text = "béton plein" And CB_mur.Text = "béton de granulats" And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            If plein = True Then
                                psi = itePT(20, emur, 30, 0.79, 0.948)
                            ElseIf plein = False Then
                                psi = itePT(20, emur, 30, 0.72, 0.864)
                            End If
                        End If
                        '*************************************
                        'béton plein
                        'béton banché et bpl
                        '*************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "non isolé" Then
                            psi = itePT(15, ePB, 30, 0.25, 0.35)
                        End If
                        '********************************************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "sous face" Then
                            ' A single fixed value with no plein split. The "béton de granulats"
                            ' wall uses the same 0.45 only when plein.
                            psi = 0.45
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "non isolé" And CB_isoPB.Text = "par dessus" Then
                            ' These are the same values as the plein row of béton de granulats,
                            ' applied whatever RB_plein holds.
                            psi = iteGT(1, Ris, 5, 15, ePB, 30, 0.68, 0.76, 0.9, 1.05)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 15, ePB, 30, 0.22, 0.19, 0.31, 0.27)
                        End If
                        '****************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "sous face" Then
                            psi = itePT(1, Ris, 3, 0.08, 0.06)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "intérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(15, ePB, 30, 0.7, 0.97)
                        End If
                        '*********************
                        'béton banché
                        'béton coulé sur place et béton préfabriqué lourd
                        '************************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "non isolé" Then
                            psi = iteGT(1, Ris, 3, 20, emur, 30, 0.52, 0.72, 0.598, 0.828)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "sous face" Then
                            ' 0.72 × 1.25 = 0.9, the same pair the d path uses for these walls.
                            psi = itePT(20, emur, 30, 0.72, 0.9)
                        End If
                        '*************************************************
                        If CB_PB.Text = "béton plein" And (CB_mur.Text = "béton banché" Or CB_mur.Text = "béton préfabriqué lourd") And CB_isomur.Text = "extérieure" And CB_isoPB.Text = "par dessus" Then
                            psi = itePT(20, emur, 30, 0.79, 0.948)
                        End If
                    End If
                End If
                ' Unlike the d path, a failed range check here writes 0 into TB_psi, so no earlier
                ' result stays visible.
                If verifepmur(emur) = True And verifepPB(ePB) = True And verifRis(Ris) = True Then
                    ' This path applies no distance factor even if TB_d holds a value, because
                    ' this branch runs only when appd returned False.
                    TB_psi.Text = Format(psi, "0.###")
                    ' Fdc is raised only after a value has been shown.
                    Fdc = True
                Else
                    ' A 0 here means at least one of the thickness or resistance entries is
                    ' outside its accepted range.
                    TB_psi.Text = 0
                End If
            End If
        Else
            ' IsNumeric returns False for an empty box, so a blank entry gets this message too.
            ' Each failing box shows its own dialog, so up to three appear one after another.
            If TB_ePB.Text Is Nothing Or Not IsNumeric(TB_ePB.Text) Then
                ' These tests run apart from verifnum. If all three boxes pass IsNumeric, no
                ' message is shown, and only the 0 written below marks the rejection.
                MsgBox("L'épaisseur de plancher n'est pas recevable")
            End If
            ' The wall thickness is checked independently of the floor thickness, so both messages
            ' can appear for one click.
            If TB_emur.Text Is Nothing Or Not IsNumeric(TB_emur.Text) Then
                MsgBox("L'épaisseur de mur n'est pas recevable")
            End If
            ' The resistance is required only when the floor or the wall is insulated. With both
            ' "non isolé" an empty or non-numeric Ris raises no message here, matching the
            ' uninsulated cases above, which never pass Ris.
            If Not (CB_isoPB.Text = "non isolé" And CB_isomur.Text = "non isolé") Then
                If TB_Ris.Text Is Nothing Or Not IsNumeric(TB_Ris.Text) Then
                    ' With either insulation box left empty the condition also holds, because an
                    ' empty text is not "non isolé", so Ris is then required.
                    MsgBox("La résistance thermique de l'isolant n'est pas recevable")
                End If
            End If
            ' Whatever was wrong, the result box is cleared to 0, so a failed entry never leaves
            ' the earlier psi displayed.
            TB_psi.Text = 0
        End If
    End Sub
End Class
