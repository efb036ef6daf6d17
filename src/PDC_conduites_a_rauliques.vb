''' <summary>
''' Sizes an air duct and estimates its pressure losses from a flow and a speed read from
''' Conduites_aérauliques. The radio-button handler and the Load handler switch the window between a
''' circular layout (material, theoretical diameter, nominal DN) and a rectangular one (sides a and
''' b, with an optional second pair), and Load fills the choice lists. The PictureBox5 click handler
''' runs the calculation in a fixed order: it proposes a size from band tables, computes the linear
''' loss from that size and the length, turns the fitting choices into coefficients written to text
''' boxes, then reads those boxes back to sum the singular loss. The text boxes are the shared
''' state, since later steps and the reset, worksheet and print handlers all read or rewrite them.
''' The print path captures the form into a bitmap that the PrintPage handler then draws.
''' </summary>
Public Class PDC_conduites_aérauliques

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton1 becomes checked and when it becomes unchecked,
    ''' so when the two buttons share a group this single handler covers both modes. Each visibility
    ''' setting depends only on which button is checked at that moment. If neither button is
    ''' checked, only the two copied values change.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' The two inputs are copied on every change of state, before any mode test, so TextBox1
        ' and TextBox5 show the values that the calculation later reads again straight from
        ' Conduites_aérauliques.
        TextBox1.Text = Conduites_aérauliques.TextBox8.Text
        TextBox5.Text = Conduites_aérauliques.TextBox9.Text

        ' In circular mode the material list, the theoretical diameter (TextBox13) and the
        ' proposed DN (TextBox11) are shown, because the circular sizing table fills those boxes.
        If RadioButton1.Checked Then
            GroupBox4.Visible = True
        End If
        If RadioButton1.Checked Then
            ComboBox2.Visible = True
        End If
        If RadioButton1.Checked Then
            Label7.Visible = True
        End If
        If RadioButton1.Checked Then
            TextBox13.Visible = True
        End If
        If RadioButton1.Checked Then
            Label11.Visible = True
        End If
        If RadioButton1.Checked Then
            TextBox11.Visible = True
        End If


        ' Rectangular mode hides every circular control, because the rectangular branch of the
        ' calculation never writes TextBox11 or TextBox13.
        If RadioButton2.Checked Then
            GroupBox4.Visible = False
        End If
        If RadioButton2.Checked Then
            ComboBox2.Visible = False
        End If
        If RadioButton2.Checked Then
            Label7.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox13.Visible = False
        End If
        If RadioButton2.Checked Then
            Label11.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox11.Visible = False
        End If

        ' The first side pair (TextBox10, TextBox12) is shown. The second pair starts hidden, and
        ' the calculation shows it again only in the size bands that fill it.
        If RadioButton2.Checked Then
            Label10.Visible = True
        End If
        If RadioButton2.Checked Then
            TextBox10.Visible = True
        End If
        If RadioButton2.Checked Then
            Label12.Visible = True
        End If
        If RadioButton2.Checked Then
            TextBox12.Visible = True
        End If
        If RadioButton2.Checked Then
            Label13.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox2.Visible = False
        End If
        If RadioButton2.Checked Then
            Label14.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox3.Visible = False
        End If

        ' Circular mode hides both rectangular pairs, so the sizes proposed by a previous
        ' rectangular run are no longer shown.
        If RadioButton1.Checked Then
            Label10.Visible = False
        End If
        If RadioButton1.Checked Then
            TextBox10.Visible = False
        End If
        If RadioButton1.Checked Then
            Label12.Visible = False
        End If
        If RadioButton1.Checked Then
            TextBox12.Visible = False
        End If
        If RadioButton1.Checked Then
            Label13.Visible = False
        End If
        If RadioButton1.Checked Then
            TextBox2.Visible = False
        End If
        If RadioButton1.Checked Then
            Label14.Visible = False
        End If
        If RadioButton1.Checked Then
            TextBox3.Visible = False
        End If


        ' PictureBox1 gets a drawing that matches the chosen shape. PictureBox2 gets an image only
        ' in rectangular mode, and its visibility is then decided by the calculation.
        If RadioButton1.Checked Then
            PictureBox1.Image = My.Resources.Conduite_cylindrique
        End If
        If RadioButton2.Checked Then
            PictureBox1.Image = My.Resources.Conduite_rectangulaire
        End If
        If RadioButton2.Checked Then
            PictureBox2.Image = My.Resources.Sans_titre
        End If

    End Sub

    ''' <summary>
    ''' The layout is set from whichever radio button starts checked, because CheckedChanged does
    ''' not fire for the initial state. After that, the choice lists are filled. Items are added
    ''' each time Load runs, and Load runs once for each form instance.
    ''' </summary>
    Private Sub Pertes_de_charges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If RadioButton1.Checked Then
            Label7.Visible = True
        End If
        If RadioButton1.Checked Then
            TextBox13.Visible = True
        End If
        If RadioButton1.Checked Then
            Label11.Visible = True
        End If
        If RadioButton1.Checked Then
            TextBox11.Visible = True
        End If

        If RadioButton2.Checked Then
            Label7.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox13.Visible = False
        End If
        If RadioButton2.Checked Then
            Label11.Visible = False
        End If
        If RadioButton2.Checked Then
            TextBox11.Visible = False
        End If

        ' The calculation compares ComboBox2.Text with these exact strings, so a material typed
        ' differently matches no band and leaves TextBox11 unchanged.
        With ComboBox2.Items
            .Add("Acier Galvanisé")
            .Add("Aluminium")
            .Add("Inox")

        End With

        ' These five lists hold the ratio choices for the five fitting types. The calculation maps
        ' only these four exact strings to coefficients, and any other text keeps the coefficient
        ' box's previous value.
        With ComboBox13.Items
            .Add("0")
            .Add("0.5")
            .Add("0.7")
            .Add("1")
        End With

        With ComboBox14.Items
            .Add("0")
            .Add("0.5")
            .Add("0.7")
            .Add("1")
        End With

        With ComboBox15.Items
            .Add("0")
            .Add("0.5")
            .Add("0.7")
            .Add("1")
        End With

        With ComboBox16.Items
            .Add("0")
            .Add("0.5")
            .Add("0.7")
            .Add("1")
        End With

        With ComboBox17.Items
            .Add("0")
            .Add("0.5")
            .Add("0.7")
            .Add("1")
        End With


        ' The seven count lists run from 0 to 20 in steps of 1, then 25 to 50 in steps of 5. The
        ' calculation reads their Text with CDbl, so a typed count outside the list also works if
        ' it parses, while blank text throws.
        With ComboBox1.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


        With ComboBox3.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With

        With ComboBox4.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


        With ComboBox5.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


        With ComboBox6.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


        With ComboBox7.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


        With ComboBox8.Items
            .Add("0")
            .Add("1")
            .Add("2")
            .Add("3")
            .Add("4")
            .Add("5")
            .Add("6")
            .Add("7")
            .Add("8")
            .Add("9")
            .Add("10")
            .Add("11")
            .Add("12")
            .Add("13")
            .Add("14")
            .Add("15")
            .Add("16")
            .Add("17")
            .Add("18")
            .Add("19")
            .Add("20")
            .Add("25")
            .Add("30")
            .Add("35")
            .Add("40")
            .Add("45")
            .Add("50")

        End With


    End Sub

    ''' <summary>
    ''' This runs the whole calculation. It proposes a duct size, computes the linear loss,
    ''' refreshes the per-fitting coefficients and totals, and then sums them into the singular loss.
    ''' </summary>
    Private Sub picturebox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        Dim Dth As Double 'diamètre hydraulique équivalent
        Dim a As Double
        Dim b As Double
        Dim w As Double ' Diamètre théorique (mm)
        Dim L As Double ' Longueur de la conduite (mm)
        Dim PDC_singulière As Double
        Dim PDC_linéaire As Double
        Dim d As Double 'diamètre d'entrée de l'élargissement brusque
        Dim DN As Double 'diamètre nominal
        ' W1 to W7 receive the seven per-fitting totals, read back from their text boxes, so each
        ' term is summed at the two-decimal precision it was displayed with.
        Dim W1 As Double
        Dim W2 As Double
        Dim W3 As Double
        Dim W4 As Double
        Dim W5 As Double
        Dim W6 As Double
        Dim W7 As Double
        ' Z1 to Z3 hold the diameters used by the enlargement and cone formulas. Z4 to Z10 hold
        ' the fitting counts from the seven count lists, each of which multiplies one coefficient.
        Dim Z1 As Double
        Dim Z2 As Double
        Dim Z3 As Double
        Dim Z4 As Double
        Dim Z5 As Double
        Dim Z6 As Double
        Dim Z7 As Double
        Dim Z8 As Double
        Dim Z9 As Double
        Dim Z10 As Double
        Dim Coef_brusque As Double
        Dim Coef_conique As Double
        Dim Coef_ζ As Double

        ' L is in millimetres, because both loss formulas multiply it by 0.001. Like every CDbl
        ' here, a blank or non-numeric box throws InvalidCastException and stops the handler
        ' before any later box is written.
        L = CDbl(TextBox9.Text)
        ' w is the diameter of a circle that carries the flow at the given speed: sqrt(Q/3600 ×
        ' 4/(π·v)) in metres, × 1000 for mm, formatted with no decimals. Example: Q = 500 and v =
        ' 4 give 500/3600 = 0.13889, × 4 = 0.55556, / (π × 4) = 0.04421, square root 0.21026, so
        ' 210 mm.
        w = CDbl(Format(Math.Pow((CDbl(Conduites_aérauliques.TextBox9.Text) / 3600 * 4 / (3.14159265 * CDbl(Conduites_aérauliques.TextBox8.Text))), 0.5) * 1000, "#."))
        TextBox13.Text = w

        ' Vitesse is Q/(v × 3600) × 10^6, which is the required cross-section in mm² when Q is per
        ' hour and v per second. It is rounded to two decimals through Format. Example: Q = 500
        ' and v = 4 give 0.034722 × 10^6 = 34722.22.
        Dim Vitesse As Double = Format(CDbl(Conduites_aérauliques.TextBox9.Text) / (CDbl(Conduites_aérauliques.TextBox8.Text) * 3600) * 1000000, "#.##")

        ' Each threshold is the area π·(DN/2)² of the DN written in that band, so the table
        ' proposes the smallest listed DN whose section is at least the required one. Example:
        ' 5026.5 ≈ π × 40² for DN 80. For the section 34722.22 the band (31415.9, 49087.4]
        ' matches, so TextBox11 becomes 250, the next size above the 210 mm theoretical diameter.
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 5026.5 Then
            TextBox11.Text = 80
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 7853.9 And Vitesse > 5026.5 Then
            TextBox11.Text = 100
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 12271.8 And Vitesse > 7853.9 Then
            TextBox11.Text = 125
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 20106.2 And Vitesse > 12271.8 Then
            TextBox11.Text = 160
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 31415.9 And Vitesse > 20106.2 Then
            TextBox11.Text = 200
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 49087.4 And Vitesse > 31415.9 Then
            TextBox11.Text = 250
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 77931.1 And Vitesse > 49087.4 Then
            TextBox11.Text = 315
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 98979.8 And Vitesse > 77931.1 Then
            TextBox11.Text = 355
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 125663.7 And Vitesse > 98979.8 Then
            TextBox11.Text = 400
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 159043.1 And Vitesse > 125663.7 Then
            TextBox11.Text = 450
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 196349.5 And Vitesse > 159043.1 Then
            TextBox11.Text = 500
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 246300.9 And Vitesse > 196349.5 Then
            TextBox11.Text = 560
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 311724.5 And Vitesse > 246300.9 Then
            TextBox11.Text = 630
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse <= 395919.2 And Vitesse > 311724.5 Then
            TextBox11.Text = 710
        End If
        ' For galvanised steel, the band up to 395919.2 (the area of 710) and anything above it
        ' both propose 710.
        If RadioButton1.Checked And ComboBox2.Text = "Acier Galvanisé" And Vitesse > 395919.2 Then
            TextBox11.Text = 710
        End If
        ' Aluminium and Inox use the same thresholds and sizes as galvanised steel, with bands
        ' listed up to DN 500.
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 5026.5 Then
            TextBox11.Text = 80
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 7853.9 And Vitesse > 5026.5 Then
            TextBox11.Text = 100
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 12271.8 And Vitesse > 7853.9 Then
            TextBox11.Text = 125
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 20106.2 And Vitesse > 12271.8 Then
            TextBox11.Text = 160
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 31415.9 And Vitesse > 20106.2 Then
            TextBox11.Text = 200
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 49087.4 And Vitesse > 31415.9 Then
            TextBox11.Text = 250
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 77931.1 And Vitesse > 49087.4 Then
            TextBox11.Text = 315
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 98979.8 And Vitesse > 77931.1 Then
            TextBox11.Text = 355
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 125663.7 And Vitesse > 98979.8 Then
            TextBox11.Text = 400
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 159043.1 And Vitesse > 125663.7 Then
            TextBox11.Text = 450
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Aluminium" And Vitesse <= 196349.5 And Vitesse > 159043.1 Then
            TextBox11.Text = 500
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 5026.5 Then
            TextBox11.Text = 80
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 7853.9 And Vitesse > 5026.5 Then
            TextBox11.Text = 100
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 12271.8 And Vitesse > 7853.9 Then
            TextBox11.Text = 125
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 20106.2 And Vitesse > 12271.8 Then
            TextBox11.Text = 160
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 31415.9 And Vitesse > 20106.2 Then
            TextBox11.Text = 200
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 49087.4 And Vitesse > 31415.9 Then
            TextBox11.Text = 250
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 77931.1 And Vitesse > 49087.4 Then
            TextBox11.Text = 315
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 98979.8 And Vitesse > 77931.1 Then
            TextBox11.Text = 355
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 125663.7 And Vitesse > 98979.8 Then
            TextBox11.Text = 400
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 159043.1 And Vitesse > 125663.7 Then
            TextBox11.Text = 450
        End If
        If RadioButton1.Checked And ComboBox2.Text = "Inox" And Vitesse <= 196349.5 And Vitesse > 159043.1 Then
            TextBox11.Text = 500
        End If

        ' The rectangular table works from the same flow and speed as Vitesse, so it measures the
        ' same required section in mm².
        Dim Vitesse_rectangulaire As Double = Format(CDbl(Conduites_aérauliques.TextBox9.Text) / (CDbl(Conduites_aérauliques.TextBox8.Text) * 3600) * 1000000, "#,##")
        ' Each band writes side a to TextBox10 and side b to TextBox12. In many bands a × b equals
        ' the band's upper bound. Example: 10000 < S ≤ 20000 gives 200 × 100 = 20000, and a
        ' section of 34722 falls in (30000, 40000] and gives 400 × 100.
        If RadioButton2.Checked And Vitesse_rectangulaire <= 10000 Then
            TextBox10.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 10000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 20000 And Vitesse_rectangulaire > 10000 Then
            TextBox10.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 20000 And Vitesse_rectangulaire > 10000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 30000 And Vitesse_rectangulaire > 20000 Then
            TextBox10.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 30000 And Vitesse_rectangulaire > 20000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox10.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox12.Text = 100
        End If
        ' Some bands also fill the second pair (TextBox2, TextBox3) with a squarer alternative of
        ' the same area. Example: the band (30000, 40000] offers 200 × 200 = 40000 beside 400 ×
        ' 100. In bands without such a pair, those boxes keep their old text but stay hidden.
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox2.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox3.Text = 200
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 50000 And Vitesse_rectangulaire > 40000 Then
            TextBox10.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 50000 And Vitesse_rectangulaire > 40000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox10.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox2.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox3.Text = 200
        End If


        If RadioButton2.Checked And Vitesse_rectangulaire <= 70000 And Vitesse_rectangulaire > 60000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 70000 And Vitesse_rectangulaire > 60000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox2.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox3.Text = 200
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox12.Text = 100
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox2.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox3.Text = 300
        End If

        ' From this band onward, b moves above 100. Example: 500 × 200 = 100000 covers (90000,
        ' 100000].
        If RadioButton2.Checked And Vitesse_rectangulaire <= 100000 And Vitesse_rectangulaire > 90000 Then
            TextBox10.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 100000 And Vitesse_rectangulaire > 90000 Then
            TextBox12.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox10.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox12.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox2.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox3.Text = 300
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 140000 And Vitesse_rectangulaire > 120000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 140000 And Vitesse_rectangulaire > 120000 Then
            TextBox12.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 150000 And Vitesse_rectangulaire > 140000 Then
            TextBox10.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 150000 And Vitesse_rectangulaire > 140000 Then
            TextBox12.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox12.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox2.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox3.Text = 400
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox12.Text = 200
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox2.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox3.Text = 300
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 200000 And Vitesse_rectangulaire > 180000 Then
            TextBox10.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 200000 And Vitesse_rectangulaire > 180000 Then
            TextBox12.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 210000 And Vitesse_rectangulaire > 200000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 210000 And Vitesse_rectangulaire > 200000 Then
            TextBox12.Text = 300
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox12.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox2.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox3.Text = 400
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 250000 And Vitesse_rectangulaire > 240000 Then
            TextBox10.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 250000 And Vitesse_rectangulaire > 240000 Then
            TextBox12.Text = 500
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 270000 And Vitesse_rectangulaire > 250000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 270000 And Vitesse_rectangulaire > 250000 Then
            TextBox12.Text = 300
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 280000 And Vitesse_rectangulaire > 270000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 280000 And Vitesse_rectangulaire > 270000 Then
            TextBox12.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 300000 And Vitesse_rectangulaire > 280000 Then
            TextBox10.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 300000 And Vitesse_rectangulaire > 280000 Then
            TextBox12.Text = 500
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 320000 And Vitesse_rectangulaire > 300000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 320000 And Vitesse_rectangulaire > 300000 Then
            TextBox12.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 350000 And Vitesse_rectangulaire > 320000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 350000 And Vitesse_rectangulaire > 320000 Then
            TextBox12.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox12.Text = 400
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox2.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox3.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 400000 And Vitesse_rectangulaire > 360000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 400000 And Vitesse_rectangulaire > 360000 Then
            TextBox12.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 420000 And Vitesse_rectangulaire > 400000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 420000 And Vitesse_rectangulaire > 400000 Then
            TextBox12.Text = 600
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 450000 And Vitesse_rectangulaire > 420000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 450000 And Vitesse_rectangulaire > 420000 Then
            TextBox12.Text = 500
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 480000 And Vitesse_rectangulaire > 450000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 480000 And Vitesse_rectangulaire > 450000 Then
            TextBox12.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 490000 And Vitesse_rectangulaire > 480000 Then
            TextBox10.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 490000 And Vitesse_rectangulaire > 480000 Then
            TextBox12.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 540000 And Vitesse_rectangulaire > 490000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 540000 And Vitesse_rectangulaire > 490000 Then
            TextBox12.Text = 600
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 560000 And Vitesse_rectangulaire > 540000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 560000 And Vitesse_rectangulaire > 540000 Then
            TextBox12.Text = 700
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 630000 And Vitesse_rectangulaire > 560000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 630000 And Vitesse_rectangulaire > 560000 Then
            TextBox12.Text = 700
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 640000 And Vitesse_rectangulaire > 630000 Then
            TextBox10.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 640000 And Vitesse_rectangulaire > 630000 Then
            TextBox12.Text = 800
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 720000 And Vitesse_rectangulaire > 640000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 720000 And Vitesse_rectangulaire > 640000 Then
            TextBox12.Text = 800
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 810000 And Vitesse_rectangulaire > 720000 Then
            TextBox10.Text = 900
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 810000 And Vitesse_rectangulaire > 720000 Then
            TextBox12.Text = 900
        End If

        ' The second rectangle pair is hidden on every click, so a pair left from an earlier
        ' click does not stay on screen. Circular mode never shows it again.
        TextBox2.Visible = False
        TextBox3.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        PictureBox2.Visible = False


        ' The bands that show the second pair and PictureBox2 are exactly the nine bands above
        ' that write TextBox2 and TextBox3. Any band added to one list must be added to the other,
        ' so the visible values stay in step with the computed ones.
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            PictureBox2.Visible = True
        End If


        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            TextBox3.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 40000 And Vitesse_rectangulaire > 30000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 60000 And Vitesse_rectangulaire > 50000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 80000 And Vitesse_rectangulaire > 70000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 90000 And Vitesse_rectangulaire > 80000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 120000 And Vitesse_rectangulaire > 100000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 160000 And Vitesse_rectangulaire > 150000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 180000 And Vitesse_rectangulaire > 160000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            Label13.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 240000 And Vitesse_rectangulaire > 210000 Then
            Label14.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            PictureBox2.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            TextBox3.Visible = True
        End If
        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            Label13.Visible = True
        End If

        If RadioButton2.Checked And Vitesse_rectangulaire <= 360000 And Vitesse_rectangulaire > 350000 Then
            Label14.Visible = True
        End If

        ' DN, a and b are read once the sizing tables above have proposed them for this click.
        DN = CDbl(TextBox11.Text)
        ' Both the circular and the rectangular formulas below run on every click, so TextBox11,
        ' TextBox10 and TextBox12 must all parse as numbers in either mode.
        a = CDbl(TextBox10.Text)
        b = CDbl(TextBox12.Text)
        ' Pertes de charges linéaires
        PDC_linéaire = CDbl(Format(3000000 * (Math.Pow(CDbl(Conduites_aérauliques.TextBox9.Text), 1.9) / Math.Pow(DN, 5)) * L * 0.001, "0.##"))
        ' The line above gives Pa from flow Q in m³/h and DN in mm, at 3000000·Q^1.9/DN^5 per
        ' metre, with L in mm scaled to metres by 0.001. Example: Q = 500, DN = 200, L = 500 gives
        ' 3000000 × 134287 / 3.2e11 ≈ 1.26 Pa/m, so about 0.63 Pa. A result below 0.005 formats as
        ' 0.
        If RadioButton1.Checked Then
            ' Only circular mode displays this value. PDC_linéaire is overwritten next by the
            ' rectangular formula, so the order of these two writes to TextBox6 matters.
            TextBox6.Text = PDC_linéaire
        End If

        'pertes de charges linéaires gaines rectangulaires
        Dth = 1.3 * (Math.Pow((a * b), 0.625) / Math.Pow((a + b), 0.25))
        ' This is the same per-metre law as for the circular duct, with Dth in place of DN.
        ' Example: Q = 500 (Q^1.9 ≈ 1.34e5), Dth = 206.7 (Dth^5 ≈ 3.77e11) and L = 500 give about
        ' 1.07 Pa/m, so 0.53 Pa.
        PDC_linéaire = CDbl(Format(3000000 * (Math.Pow(CDbl(Conduites_aérauliques.TextBox9.Text), 1.9) / Math.Pow(Dth, 5) * L * 0.001), "0.##"))
        If RadioButton2.Checked Then
            TextBox6.Text = PDC_linéaire
        End If

        ' Ajout des coefficients de PDC singulière pour les réduction et extensiond
        d = CDbl(TextBox8.Text)
        Z1 = CDbl(TextBox15.Text)
        Z2 = CDbl(TextBox17.Text)
        Z3 = CDbl(TextBox16.Text)
        Z4 = CDbl(ComboBox1.Text)
        Z5 = CDbl(ComboBox3.Text)
        Z6 = CDbl(ComboBox4.Text)
        Z7 = CDbl(ComboBox5.Text)
        Z8 = CDbl(ComboBox6.Text)
        Z9 = CDbl(ComboBox7.Text)
        Z10 = CDbl(ComboBox8.Text)

        ' The sudden-enlargement coefficient is (1 − (d/Z1)²)², multiplied by the count Z4.
        ' Example: d = 200, Z1 = 400 and one fitting give (1 − 0.25)² = 0.5625, displayed as .56
        ' because "#.##" drops the leading zero.
        Coef_brusque = Math.Pow(1 - Math.Pow(d / Z1, 2), 2) * Z4
        TextBox18.Text = Format(Coef_brusque, "#.##")
        TextBox32.Text = Format(Coef_brusque, "#.##")
        ' A zero count makes the product 0, and "#.##" formats 0 as an empty string. Writing 0
        ' explicitly keeps both boxes numeric, so the sum at the end of this handler can read
        ' TextBox32 back.
        If ComboBox1.Text = "0" Then
            TextBox18.Text = 0
        End If
        If ComboBox1.Text = "0" Then
            TextBox32.Text = 0
        End If

        ' The cone uses the same area-ratio term scaled by 1.12, times the count Z5. Example: Z2 =
        ' 200, Z3 = 400 and one cone give 1.12 × 0.5625 = 0.63.
        Coef_conique = 1.12 * Math.Pow(1 - Math.Pow(Z2 / Z3, 2), 2) * Z5
        TextBox19.Text = Format(Coef_conique, "#.##")
        TextBox31.Text = Format(Coef_conique, "#.##")
        If ComboBox3.Text = "0" Then
            TextBox19.Text = 0
        End If
        If ComboBox3.Text = "0" Then
            TextBox31.Text = 0
        End If

        ' TextBox20 is parsed before it is rewritten below, so it must already hold a number when
        ' the click starts; the reset puts "0" there.
        Dim V12 As Double = CDbl(TextBox20.Text)
        ' The ratio chosen in ComboBox13 selects a fixed coefficient: 0 → 0, 0.5 → 0.54, 0.7 →
        ' 0.25, 1 → 0.12. A text matching none of the four leaves TextBox20 as it was.
        If ComboBox13.Text = "0" Then
            TextBox20.Text = 0
        End If
        If ComboBox13.Text = "0.5" Then
            TextBox20.Text = 0.54
        End If
        If ComboBox13.Text = "0.7" Then
            TextBox20.Text = 0.25
        End If
        If ComboBox13.Text = "1" Then
            TextBox20.Text = 0.12
        End If
        ' The per-unit coefficient is multiplied by the count from ComboBox4. Example: ratio 0.7
        ' and a count of 3 give 0.25 × 3 = 0.75 in TextBox30.
        TextBox30.Text = CDbl(TextBox20.Text) * Z6

        ' This is the second fitting type: ComboBox14 maps to 0, 0.73, 0.33 or 0.17 in TextBox21,
        ' and that value times the ComboBox5 count goes to TextBox29. TextBox21 must parse before
        ' it is rewritten.
        Dim V13 As Double = CDbl(TextBox21.Text)
        If ComboBox14.Text = "0" Then
            TextBox21.Text = 0
        End If
        If ComboBox14.Text = "0.5" Then
            TextBox21.Text = 0.73
        End If
        If ComboBox14.Text = "0.7" Then
            TextBox21.Text = 0.33
        End If
        If ComboBox14.Text = "1" Then
            TextBox21.Text = 0.17
        End If
        TextBox29.Text = CDbl(TextBox21.Text) * Z7

        ' This is the third fitting type: ComboBox15 maps to 0, 0.95, 0.43 or 0.22 in TextBox22,
        ' and that value times the ComboBox6 count goes to TextBox28.
        Dim V14 As Double = CDbl(TextBox22.Text)
        If ComboBox15.Text = "0" Then
            TextBox22.Text = 0
        End If
        If ComboBox15.Text = "0.5" Then
            TextBox22.Text = 0.95
        End If
        If ComboBox15.Text = "0.7" Then
            TextBox22.Text = 0.43
        End If
        If ComboBox15.Text = "1" Then
            TextBox22.Text = 0.22
        End If
        TextBox28.Text = CDbl(TextBox22.Text) * Z8

        ' This is the fourth fitting type: ComboBox16 maps to 0, 1.09, 0.5 or 0.25 in TextBox23,
        ' and that value times the ComboBox7 count goes to TextBox27.
        Dim V15 As Double = CDbl(TextBox23.Text)
        If ComboBox16.Text = "0" Then
            TextBox23.Text = 0
        End If
        If ComboBox16.Text = "0.5" Then
            TextBox23.Text = 1.09
        End If
        If ComboBox16.Text = "0.7" Then
            TextBox23.Text = 0.5
        End If
        If ComboBox16.Text = "1" Then
            TextBox23.Text = 0.25
        End If
        TextBox27.Text = CDbl(TextBox23.Text) * Z9

        ' This is the fifth fitting type: ComboBox17 maps to 0, 1.22, 0.57 or 0.29 in TextBox24,
        ' and that value times the ComboBox8 count goes to TextBox26. Down the five types the
        ' coefficient for a given ratio rises, for example 0.54 to 1.22 at ratio 0.5.
        Dim V16 As Double = CDbl(TextBox24.Text)
        If ComboBox17.Text = "0" Then
            TextBox24.Text = 0
        End If
        If ComboBox17.Text = "0.5" Then
            TextBox24.Text = 1.22
        End If
        If ComboBox17.Text = "0.7" Then
            TextBox24.Text = 0.57
        End If
        If ComboBox17.Text = "1" Then
            TextBox24.Text = 0.29
        End If
        TextBox26.Text = CDbl(TextBox24.Text) * Z10

        'PDC_singulière
        W1 = TextBox32.Text
        W2 = TextBox31.Text
        W3 = TextBox30.Text
        W4 = TextBox29.Text
        W5 = TextBox28.Text
        W6 = TextBox27.Text
        W7 = TextBox26.Text
        ' ζ is the plain sum of the seven displayed totals. Example: .56 + .63 + .75 gives 1.94.
        Coef_ζ = W1 + W2 + W3 + W4 + W5 + W6 + W7
        TextBox25.Text = Format(Coef_ζ, "#.##")

        ' The singular loss is ζ × 0.6 × v², with v read again from Conduites_aérauliques.
        ' Example: ζ = 1.94 and v = 4 give 1.94 × 0.6 × 16 = 18.624, shown as 18.62. When ζ is 0,
        ' "#.##" writes an empty string to TextBox25 and TextBox7.
        PDC_singulière = Coef_ζ * 0.6 * Math.Pow(CDbl(Conduites_aérauliques.TextBox8.Text), 2)
        TextBox7.Text = Format(PDC_singulière, "#.##")
    End Sub


    ''' <summary>
    ''' Each hover pair swaps between a highlighted and a normal image, so the button returns to its
    ''' normal look when the pointer leaves.
    ''' </summary>
    Private Sub PictureBox22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseEnter
        PictureBox22.Image = My.Resources.Acceuil_clique
    End Sub

    Private Sub PictureBox22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseLeave
        PictureBox22.Image = My.Resources.Acceuil
    End Sub

    ''' <summary>
    ''' Closing the form ends this window only. The values typed in Conduites_aérauliques are left
    ''' as they were.
    ''' </summary>
    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Me.Close()
    End Sub

    Private Sub PictureBox20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseEnter
        PictureBox20.Image = My.Resources.Remise_à_zéro_clique
    End Sub

    Private Sub PictureBox20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseLeave
        PictureBox20.Image = My.Resources.Remise_à_zéro
    End Sub

    ''' <summary>
    ''' The reset puts "0" in every count and ratio list, every coefficient and total box, and both
    ''' result boxes. The lengths, diameters and proposed sizes are left untouched, so a new click
    ''' recomputes from them.
    ''' </summary>
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click

        ComboBox1.Text = "0"
        ComboBox3.Text = "0"
        ComboBox4.Text = "0"
        ComboBox5.Text = "0"
        ComboBox6.Text = "0"
        ComboBox7.Text = "0"
        ComboBox8.Text = "0"

        ComboBox13.Text = "0"
        ComboBox14.Text = "0"
        ComboBox15.Text = "0"
        ComboBox16.Text = "0"
        ComboBox17.Text = "0"

        ' Writing the literal "0" into TextBox6 and TextBox7 restores the exact state that the
        ' worksheet button tests for, so the worksheet stays blocked until the next calculation.
        TextBox18.Text = "0"
        TextBox19.Text = "0"
        TextBox20.Text = "0"
        TextBox21.Text = "0"
        TextBox22.Text = "0"
        TextBox23.Text = "0"
        TextBox24.Text = "0"
        TextBox25.Text = "0"
        TextBox26.Text = "0"
        TextBox27.Text = "0"
        TextBox28.Text = "0"
        TextBox29.Text = "0"
        TextBox30.Text = "0"
        TextBox31.Text = "0"
        TextBox32.Text = "0"
        TextBox6.Text = "0"
        TextBox7.Text = "0"

    End Sub

    Private Sub PictureBox19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseEnter
        PictureBox19.Image = My.Resources.Aide_sur_la_page_clique
    End Sub

    Private Sub PictureBox19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseLeave
        PictureBox19.Image = My.Resources.Aide_sur_la_page
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        ' Show opens the help window without blocking this one, so both stay usable.
        Méthode_de_calcul___PDC_Conduites_hydrauliques.Show()
    End Sub

    Private Sub PictureBox17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseEnter
        PictureBox17.Image = My.Resources.Feuille_de_calcul_clique
    End Sub

    Private Sub PictureBox17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseLeave
        PictureBox17.Image = My.Resources.Feuille_de_calcul
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ' The sheet is blocked when both results are exactly "0", which is the state at start and
        ' after a reset.
        If TextBox6.Text = "0" And TextBox7.Text = "0" Then
            MsgBox("Vous devez au préalable effectuer le calcul pour avoir accès à la feuille de calcul")
        Else
            Feuille_de_calcul___PDC_Conduites_hydrauliques.Show()
        End If

    End Sub

    Private Sub PictureBox9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Image = My.Resources.Bouton_FAQ_clique
    End Sub

    Private Sub PictureBox9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        PictureBox9.Image = My.Resources.Bouton_FAQ
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' The FAQ window also opens without blocking this form.
        FAQ.Show()
    End Sub

    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' memoryImage holds the last screen capture of the form. CaptureScreen disposes the previous
    ''' bitmap before replacing it, and PrintPage draws whatever bitmap is current.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' BitBlt copies a pixel rectangle between two GDI device contexts. Here it takes the form's
    ''' device context as the source and the bitmap's device context as the destination.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' CaptureScreen copies what the form currently shows on screen into memoryImage, so any window
    ''' covering the form at that moment is copied too.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' The bitmap is sized to the whole form, borders included, but only the client area is
        ' copied into its top-left corner; the rest of the bitmap stays unpainted.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' SourceCopy copies the source pixels unchanged. Width and height come from
        ' ClientRectangle, which matches the area that CreateGraphics draws on.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts are released before the Graphics objects are disposed, because a
        ' Graphics with an outstanding GetHdc cannot be used or cleanly released until ReleaseHdc
        ' is called.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click

        ' These options only change the dialog's look. PrintPage draws a single image and ignores
        ' any page range chosen.
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.ShowHelp = True

        ' Binding the dialog to PrintDocument1 makes the printer and settings chosen in the dialog
        ' apply to that document when Print runs.
        Me.PrintDialog1.Document = Me.PrintDocument1

        ' Capturing before ShowDialog keeps the dialog itself, which opens over the form, out of
        ' the copied image.
        CaptureScreen()
        Dim dr As DialogResult = Me.PrintDialog1.ShowDialog()

        ' The capture ran before the dialog opened, whatever the user chose, and always before
        ' Print. PrintPage draws memoryImage and depends on it having been set here.
        ' Landscape is set on DefaultPageSettings before Print is called, so the printed page
        ' already uses it.
        Me.PrintDocument1.DefaultPageSettings.Landscape = True

        If (dr = System.Windows.Forms.DialogResult.OK) Then
            ' Print raises PrintPage for each page. Because the handler never sets HasMorePages,
            ' printing stops after the first page.
            Me.PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The captured bitmap is drawn at the top-left of the page in its own size, with no
        ' scaling to the paper.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

End Class
